' Copies the foreign corporate tax schedule data between the input dataset and this form's
' controls. SetDataB06x04Meisai walks the detail rows of ShinkokushoInputData and writes each one
' into its own eight-column block of shtMeisai. It then sets each cell's write-only state from the
' row's matching Kbn field. GetData runs the other way: GetDataB06x04 copies the option button and
' header text boxes into the first header row, then GetDataB06x04Meisai is called with the
' isPageSelect flag.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

#Region "メンバー変数"

#End Region

    ''' <summary>
    ''' B別表６（四）明細データを画面に設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB06x04Meisai()

        ' Redraw stays off while every detail cell is written, so the sheet repaints once when it
        ' is turned back on after the loop. The KeyAction call made here is repeated at the end
        ' with the same argument.
        Me.shtMeisai.Redraw = False
        Me.shtMeisai.KeyAction(CType(16, KeyAction))

        ' The first detail record's block starts at column 8, and each later record starts one
        ' block further right.
        Dim nCol As Integer = 8

        ' Each row of M_HtsB06x04Meisai fills one block. If the table is empty, no cells are
        ' written, but Redraw and KeyAction are still reset after the loop.
        For Each drHtsB06x04Meisai As HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow In Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai

            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 1), drHtsB06x04Meisai.NCountryName)
            ' Some items go into the block's second column (nCol + 1) rather than its first; sheet
            ' rows 2, 3, 9, 24, 26, 29, 31, 34 and 36 follow this pattern.
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 2), drHtsB06x04Meisai.NShotokuShurui)
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 3), drHtsB06x04Meisai.NZeiShumoku)

            ' The date is spread over four columns of sheet row 4: nCol, nCol + 2, nCol + 4 and
            ' nCol + 6, with m_DefaultEra passed along. For the first record these are columns 8,
            ' 10, 12 and 14, so each block needs its full eight-column width.
            HtsCommon.SetNDateValue(Me.shtMeisai, drHtsB06x04Meisai.NNofuKakuteibi, 4, nCol, nCol + 2, nCol + 4, nCol + 6, m_DefaultEra)

            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 5), drHtsB06x04Meisai.NGensenShinkokuFukaKbn)

            HtsCommon.SetNDateValue(Me.shtMeisai, drHtsB06x04Meisai.NJigyoNendoCalcKikanFrom, 6, nCol, nCol + 2, nCol + 4, nCol + 6, m_DefaultEra)

            HtsCommon.SetNDateValue(Me.shtMeisai, drHtsB06x04Meisai.NJigyoNendoCalcKikanTo, 7, nCol, nCol + 2, nCol + 4, nCol + 6, m_DefaultEra)

            '*****納付分の設定*****'
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 8), drHtsB06x04Meisai.NYenExchangeRate)        '円換算相場
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 9), drHtsB06x04Meisai.NNofuForeignKazeiHyojunCurrencyName)    '外国法人税の課税標準の通貨名
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 10), drHtsB06x04Meisai.NNofuForeignKazeiHyojun)    '外国法人税の課税標準
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 11), drHtsB06x04Meisai.NNofuForeignZeiritsu)     '外国法人税の税率
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 12), drHtsB06x04Meisai.NNofuForeignZeigaku)      '外国法人税額
            ' The write-only state is applied to the same cell just filled, taking its value from
            ' the row's Kbn flag. The value is always written before its state is set.
            Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol, 12), drHtsB06x04Meisai.NofuForeignZeigakuKbn)       '外国法人税額区分
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 13), drHtsB06x04Meisai.NNofuForeignZeigakuKojo)  '外国法人税額控除額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 14), drHtsB06x04Meisai.NNofuForeignNofuZeigaku)       '納付税額

            '*****みなし納付分の設定*****'
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 15), drHtsB06x04Meisai.NMinashiForeigKisoJoyaku)
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 16), drHtsB06x04Meisai.NMinashiForeignKaziHyojun)                      '外国法人税の課税標準
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 17), drHtsB06x04Meisai.NMinashiForeignZeiritsu)      '外国法人税の税率
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 18), drHtsB06x04Meisai.NMinashiForeignZeigaku)       '外国法人税額
            Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol, 18), drHtsB06x04Meisai.MinashiForeignZeigakuKbn)       '外国法人税額区分
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 19), drHtsB06x04Meisai.NMinashiForeignZeigakuKojo)                  '外国法人税額控除額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 20), drHtsB06x04Meisai.NMinashiForeignNofuZeigaku)        '納付税額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 21), drHtsB06x04Meisai.NMinashiForeignHojinZeigaku)      '外国法人税の額

            '*****控除対象外国法人税の額に関する明細*****'
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 22), drHtsB06x04Meisai.NKojoTaishoForeignHojinZeigaku)                          '外国法人税の額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 23), drHtsB06x04Meisai.NKojoTaishoForeignKojoHojinzeiGaku)        '控除対象外国法人税の額
            Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol, 23), drHtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuKbn)         '控除対象外国法人税の額区分
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 24), drHtsB06x04Meisai.NKojoTaishoForeignNofuUp)               '納付分 加算額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 25), drHtsB06x04Meisai.NKojoTaishoForeignNofuDown)    '納付分 減算額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 26), drHtsB06x04Meisai.NKojoTaishoForeignMinashiUp)           'みなし納付分 加算額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 27), drHtsB06x04Meisai.NKojoTaishoForeignMinashiDown)    'みなし納付分 減算額

            '*****課税標準額の異動に関する明細*****'
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 28), drHtsB06x04Meisai.NForeignIdoNofuZogenKingaku)                '納付分の増減した金額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 29), drHtsB06x04Meisai.NForeignIdoNofuZogenKingakuCalc1Up)         '計算１　加算
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 30), drHtsB06x04Meisai.NForeignIdoNofuZogenKingakuCalc1Down)         '計算１　減算
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 31), drHtsB06x04Meisai.NForeignIdoNofuZogenKingakuCalc2Up)         '計算２　加算
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 32), drHtsB06x04Meisai.NForeignIdoNofuZogenKingakuCalc2Down)         '計算２　減算

            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 33), drHtsB06x04Meisai.NForeignIdoMinashiZogenKingaku)               'みなし納付分の増減した金額
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 34), drHtsB06x04Meisai.NForeignIdoMinashiZogenKingakuCalc1Up)    '計算１　加算
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 35), drHtsB06x04Meisai.NForeignIdoMinashiZogenKingakuCalc1Down)        '計算１　減算
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol + 1, 36), drHtsB06x04Meisai.NForeignIdoMinashiZogenKingakuCalc2Up)    '計算２　加算
            HtsCommon.SetNValue(Me.shtMeisai, New Position(nCol, 37), drHtsB06x04Meisai.NForeignIdoMinashiZogenKingakuCalc2Down)        '計算２　減算

            ' The write-only states of the six addition cells are only set when
            ' m_YenExchangeRateKbnCellState is RendoUwagaki. In any other state, this loop leaves
            ' those cells' settings untouched.
            If m_YenExchangeRateKbnCellState = frmHtsB06x04.CellState.RendoUwagaki Then
                '連動上書き可にする明細の入力制限設定
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol + 1, 24), drHtsB06x04Meisai.KojoTaishoForeignNofuUpKbn)           '控除対象外国法人税の額　納付分　加算額
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol + 1, 26), drHtsB06x04Meisai.KojoTaishoForeignMinashiUpKbn)           '控除対象外国法人税の額　みなし納付分　加算額
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol + 1, 29), drHtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpKbn)   '課税標準額の異動　納付分　計算１　加算
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol + 1, 31), drHtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpKbn)   '課税標準額の異動　納付分　計算２　加算
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol + 1, 34), drHtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpKbn)  '課税標準額の異動　みなし納付分　計算１　加算
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(nCol + 1, 36), drHtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpKbn)  '課税標準額の異動　みなし納付分　計算２　加算
            End If

            ' Moves to the next record's block: the first record uses 8, the second 16 and the
            ' third 24.
            nCol += 8

        Next

        ' Turned back on only after every record is placed, so the user never sees a half-filled
        ' sheet.
        Me.shtMeisai.Redraw = True
        Me.shtMeisai.KeyAction(CType(16, KeyAction))

    End Sub

    ''' <summary>
    ''' 画面のデータを取得する
    ''' </summary>
    Private Sub GetData(isPageSelect As Boolean)

        ' Header values are read before the detail rows. isPageSelect is only passed on to the
        ' detail step.
        GetDataB06x04()         'B別表６（四）データを取得する
        GetDataB06x04Meisai(isPageSelect)

    End Sub

    Private Sub GetDataB06x04()

        Dim drHtsB06x04 As HtsB06x04Data.M_HtsB06x04Row
        ' Only the first header row is read and written, so the header table must already hold at
        ' least one row or this index fails.
        drHtsB06x04 = Me.ShinkokushoInputData.HtsB06x04Data.M_HtsB06x04(0)

        ' The option button's checked state is stored directly as the Boolean flag, so checking
        ' optYenExchangeRateKbn1 saves True.
        drHtsB06x04.YenExchangeRateKbn = Me.optYenExchangeRateKbn1.Checked

        '外国法人税の額
        drHtsB06x04.NNofuKojoForeignHojinZeigaku = HtsCommon.GetNValue(txtNofuKojoForeignHojinZeigaku)
        ' Each amount is saved together with the text box's IsOverWrite state, which records
        ' whether the shown value was overwritten.
        drHtsB06x04.NofuKojoForeignHojinZeigakuKbn = txtNofuKojoForeignHojinZeigaku.IsOverWrite
        drHtsB06x04.NMinashiKojoForeignHojinZeigaku = HtsCommon.GetNValue(txtMinashiKojoForeignHojinZeigaku)
        drHtsB06x04.MinashiKojoForeignHojinZeigakuKbn = txtMinashiKojoForeignHojinZeigaku.IsOverWrite
        ' These two reduced amounts are stored without any matching overwrite flag, unlike the two
        ' amounts above them.
        drHtsB06x04.NGengakuNofuKojoForeignHojinZeigaku = HtsCommon.GetNValue(txtGengakuNofuKojoForeignHojinZeigaku)
        drHtsB06x04.NGengakuMinashiKojoForeignHojinZeigaku = HtsCommon.GetNValue(txtGengakuMinashiKojoForeignHojinZeigaku)

    End Sub

End Class

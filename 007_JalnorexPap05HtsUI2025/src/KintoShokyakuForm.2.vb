' Moves the depreciation schedule between the input data tables and two ElTabelle sheets.
' SetDataB16x06 writes the totals from the first header row down column 0 of the totals sheet.
' SetDataB16x06Meisai lays out each pair of Kinto and Ichiji detail rows side by side, as column
' blocks on the detail sheet. It grows the sheet and appends rows to the shorter detail table so
' that both tables have the same count. It also rebuilds the shared KubunNumberSub list, which
' holds one entry per block. GetData runs the opposite direction and does nothing while
' IsSettingData is set.
Imports Jalnorex.Pap05.Framework.Data.DAConfig2.SymbolClassService
Imports Jalnorex.Pap05.Framework.Data.DAConfig2
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Input
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' データセット処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB16x06()

        ' Only row 0 of M_HtsB16x06 is read. When the table is empty nothing is written, and the
        ' totals sheet keeps its previous values.
        If 0 < ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count Then
            Dim M_HtsB16x06Row As HtsB16x06Data.M_HtsB16x06Row = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Item(0)

            ' Every total goes into column 0, and the row index chooses the line. Rows 5 to 30
            ' take the Kinto totals and rows 33 to 37 the Ichiji totals; rows such as 6 to 9, 11
            ' to 13, 31 and 32 are not written here.
            SetNValue(shtKintoShokyakuGokei, New Position(0, 5), M_HtsB16x06Row.NKintoShishutsuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 10), M_HtsB16x06Row.NKintoTokiShokyakuLimitTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 14), M_HtsB16x06Row.NKintoSpecialShokyakuLimitGakuTotalSoto)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 15), M_HtsB16x06Row.NKintoSpecialShokyakuLimitGakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 16), M_HtsB16x06Row.NKintoZenkiKurikoshiFusokuGakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 17), M_HtsB16x06Row.NKintoTokiShokyakuLimitGakuTotalTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 18), M_HtsB16x06Row.NKintoTokiShokyakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 19), M_HtsB16x06Row.NKintoShokyakuFusokuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 20), M_HtsB16x06Row.NKintoShokyakuChokaTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 21), M_HtsB16x06Row.NKintoZenkiKurikoshiTotalSoto)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 22), M_HtsB16x06Row.NKintoZenkiKurikoshiTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 23), M_HtsB16x06Row.NKintoTokiKurikoshiTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 24), M_HtsB16x06Row.NKintoYokukiKurikoshiTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 25), M_HtsB16x06Row.NKintoYokukiKurikoshiFusokuGakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 26), M_HtsB16x06Row.NKintoTokiKirisuteFusokuGakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 27), M_HtsB16x06Row.NKintoSashihikiYokukiKurikoshiGakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 28), M_HtsB16x06Row.NKintoYokukiKurikoshiFusokuGakuZenkiTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 29), M_HtsB16x06Row.NKintoYokukiKurikoshiFusokuGakuTokiTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 30), M_HtsB16x06Row.NKintoGappeiShokyakuFusokuGakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 33), M_HtsB16x06Row.NIchijiShishutsuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 34), M_HtsB16x06Row.NIchijiZenkiShokyakuTotalSoto)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 35), M_HtsB16x06Row.NIchijiZenkiShokyakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 36), M_HtsB16x06Row.NIchijiTokiShokyakuTotal)
            SetNValue(shtKintoShokyakuGokei, New Position(0, 37), M_HtsB16x06Row.NIchijiKimatsuChoboTotal)

            M_HtsB16x06Row = Nothing
        End If

    End Sub

    ''' <summary>
    ''' データセット処理(明細部分)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB16x06Meisai(ByVal isPageSelect As Boolean)

        ' Holds the first sheet column of the block being filled, and moves forward by
        ' MeisaiColumnCount after each record.
        Dim SetMeisaiColumnsCount As Integer
        Dim MeisaiCount As Integer
        Dim KintoMeisaiCount As Integer
        Dim IchijiMeisaiCount As Integer
        Dim MaxDataCount As Integer                 '増やす行数

        ' The entry Redraw state is saved so that painting is switched back on at the end only if
        ' it was on at entry, and the sheet does not repaint on every SetNValue.
        Dim _redraw As Boolean = shtKintoShokyaku.Redraw
        If _redraw Then shtKintoShokyaku.Redraw = False
        shtKintoShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StartEdit)

        KintoMeisaiCount = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count
        IchijiMeisaiCount = ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Count
        MaxDataCount = 0
        ' The block count is the larger of the two detail counts. For example, 2 Kinto rows and 4
        ' Ichiji rows give MaxDataCount 4; equal counts take the Kinto count.
        If KintoMeisaiCount < IchijiMeisaiCount Then
            MaxDataCount = IchijiMeisaiCount
        Else
            MaxDataCount = KintoMeisaiCount
        End If

        'シート明細のヘッダ部分コピー処理
        If isPageSelect Then

            ' The range covers every column and row of the sheet's current size, so old values are
            ' cleared before MaxColumns is reset.
            Dim range As New GrapeCity.Win.ElTabelle.Range(0, 0, shtKintoShokyaku.MaxColumns - 1, shtKintoShokyaku.MaxRows - 1)
            shtKintoShokyaku.Clear(range, GrapeCity.Win.ElTabelle.DataTransferMode.Values)

            ' デフォルトは３列分のサイズ
            shtKintoShokyaku.MaxColumns = DefaultColumns * MeisaiColumnCount

            ' The sheet grows only when there are more records than DefaultColumns. With fewer
            ' records it stays at the default width, and the unused blocks are reset by the last
            ' loop of this method.
            If MaxDataCount > DefaultColumns Then
                ' 全部で入り切らない場合、列数を設定する。

                '列数を設定する
                shtKintoShokyaku.MaxColumns = MaxDataCount * MeisaiColumnCount

                AffermButton.Focus()

                '４列目以降の処理
                For col As Integer = 15 To shtKintoShokyaku.MaxColumns - 1 Step 4 + 1

                    'ヘッダ部分コピー
                    shtKintoShokyaku.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 4, shtKintoShokyaku.MaxRows - 1), _
                                           New GrapeCity.Win.ElTabelle.Position(col, 0), _
                                           CType(2, GrapeCity.Win.ElTabelle.DataTransferMode))

                    '列幅を再設定
                    For j As Integer = 0 To 4 Step 1
                        ' The copy loop starts at column 15 and steps by 5, so blocks from that
                        ' column onward get the header cells of columns 0 to 4 copied in. This
                        ' line then gives each of their five columns the width of the matching
                        ' template column.
                        shtKintoShokyaku.Columns(col + j).Width = shtKintoShokyaku.Columns(j).Width
                    Next

                Next

            End If

            shtKintoShokyaku.Controller.InitCell()

            shtKintoShokyaku.Focus()

            ' Runs only on page selection, after the sheet has been cleared and resized.
            Call ReWriteColNumber(0)

        End If

        ' 特例上限額は計算項目
        For col As Integer = 0 To shtKintoShokyaku.MaxColumns - 1 Step 4 + 1
            ' Row 10 of every 5-column block is marked as a result cell, including blocks that
            ' were just added. The check skips blocks that are already marked.
            If Not shtKintoShokyaku.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10)) Then
                shtKintoShokyaku.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10), True)
            End If
        Next

        ' The list is rebuilt with one DBNull placeholder per 5-column block. The detail loop then
        ' overwrites the entry for each block it fills.
        KubunNumberSub.Clear()

        For col As Integer = 0 To shtKintoShokyaku.MaxColumns - 1 Step 4 + 1
            KubunNumberSub.Add(System.DBNull.Value)
        Next

        ' 該当月明細
        SetMeisaiColumnsCount = 0
        ' Runs once per block up to the larger count, so the shorter detail table is padded one
        ' row per pass.
        For MeisaiCount = 0 To MaxDataCount - 1

            If MeisaiCount >= KintoMeisaiCount Then
                ' The appended row takes an ID one above the table's current maximum; for example,
                ' a maximum of 7 gives 8. This lets Item(MeisaiCount) below find a row.
                AddDataB16x06KintoMeisai(getMaxMeisaiID(ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai) + 1)
            End If

            Dim M_HtsB16x06KintoMeisaiRow As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = _
                    ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Item(MeisaiCount)

            ' Most fields go into the block's first column, rows 1 to 30. A few use an offset
            ' within the block: the Kubun number goes to column +1 of row 11, and TekiyoJo2 and
            ' TekiyoKo go to columns +2 and +3 of row 12.
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 1), M_HtsB16x06KintoMeisaiRow.NInputMethodKbn)            'A列  手入力
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 2), M_HtsB16x06KintoMeisaiRow.NRoundKbn)                'B列  端数区分
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 3), M_HtsB16x06KintoMeisaiRow.NShisanShurui)            'C列  資産の種類
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 4), M_HtsB16x06KintoMeisaiRow.NShishutsuGengo)          'D列  支出年月日(元号)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 5), M_HtsB16x06KintoMeisaiRow.NShishutsuGaku)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 6), M_HtsB16x06KintoMeisaiRow.NShokyakuTsuki)           'F列  償却額(該当月)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 7), M_HtsB16x06KintoMeisaiRow.NTokiTsuki)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 8), M_HtsB16x06KintoMeisaiRow.NZenkiShokyakuGaku)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 9), M_HtsB16x06KintoMeisaiRow.NZenkiShokyakuTuki)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 10), M_HtsB16x06KintoMeisaiRow.NTokiShokyakuLimit)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount + 1, 11), M_HtsB16x06KintoMeisaiRow.NKubunNumber)       'K列   区分
            ' The sub number is not shown on the sheet but is kept in the list by block index. For
            ' example, a block starting at 2 × MeisaiColumnCount uses index 2.
            KubunNumberSub.Item(SetMeisaiColumnsCount \ MeisaiColumnCount) = M_HtsB16x06KintoMeisaiRow.NKubunNumberSub
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 12), M_HtsB16x06KintoMeisaiRow.NTekiyoJo)             'L列  適用条  条
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount + 2, 12), M_HtsB16x06KintoMeisaiRow.NTekiyoJo2)         'L列  適用条     項
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount + 3, 12), M_HtsB16x06KintoMeisaiRow.NTekiyoKo)          'L列  適用条     号
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 13), M_HtsB16x06KintoMeisaiRow.NTekiyoJoKoShokyakuRitsu) 'M列  償却率
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 14), M_HtsB16x06KintoMeisaiRow.NSpecialShokyakuLimitGakuSoto) 'N列　割増率を適用した特例上限額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 15), M_HtsB16x06KintoMeisaiRow.NSpecialShokyakuLimitGaku) 'O列　割増率を適用した特例上限額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 16), M_HtsB16x06KintoMeisaiRow.NZenkiKurikoshiFusokuGaku)     'P列　前期繰越不足額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 17), M_HtsB16x06KintoMeisaiRow.NTokiShokyakuLimitGakuTotal)     'Q列　償却限度額計
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 18), M_HtsB16x06KintoMeisaiRow.NTokiShokyakuGaku)     'R列　当期分の償却額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 19), M_HtsB16x06KintoMeisaiRow.NShokyakuFusokuGaku)  'S列　償却不足額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 20), M_HtsB16x06KintoMeisaiRow.NShokyakuChokaGaku)   'T列　償却超過(△)額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 21), M_HtsB16x06KintoMeisaiRow.NZenkiKurikoshiGakuSoto)  'U列　前期繰越額（翌期繰越不足額）
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 22), M_HtsB16x06KintoMeisaiRow.NZenkiKurikoshiGaku)  'V列　前期繰越額（翌期繰越不足額）
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 23), M_HtsB16x06KintoMeisaiRow.NTokiKurikoshiGaku)   'W列　当期繰越額（翌期繰越不足額）
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 24), M_HtsB16x06KintoMeisaiRow.NYokukiKurikoshiGaku)  'X列　翌期繰越額（本年度以降繰越不足額)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 25), M_HtsB16x06KintoMeisaiRow.NYokukiKurikoshiFusokuGaku) 'Y列　翌期繰越不足額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 26), M_HtsB16x06KintoMeisaiRow.NTokiKirisuteFusokuGaku)  'Z列　期末に残額なくなる場合の不足額
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 27), M_HtsB16x06KintoMeisaiRow.NSashihikiYokukiKurikoshiGaku)      'AA列　差引翌期繰越額（本年度以降繰越不足額)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 28), M_HtsB16x06KintoMeisaiRow.NYokukiKurikoshiFusokuGakuZenki)  'AB列　翌期繰越不足額（前期）
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 29), M_HtsB16x06KintoMeisaiRow.NYokukiKurikoshiFusokuGakuToki)  'AC列　翌期繰越不足額（当期）
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 30), M_HtsB16x06KintoMeisaiRow.NGappeiShokyakuFusokuGaku)       'AD列　合併法人の償却不足額

            ' Called after the row's values are written, with its input method value, so the
            ' block's cell settings follow that row.
            Call ChangeMeisaiSetting(SetMeisaiColumnsCount, M_HtsB16x06KintoMeisaiRow.NInputMethodKbn)

            If shtKintoShokyaku.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(SetMeisaiColumnsCount, 10)) Then
                ' The write-only state of the limit cell is set only when row 10 is a result cell,
                ' and TokiShokyakuLimitKbn decides it for each row.
                shtKintoShokyaku.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(SetMeisaiColumnsCount, 10), M_HtsB16x06KintoMeisaiRow.TokiShokyakuLimitKbn)
            End If

            M_HtsB16x06KintoMeisaiRow = Nothing

            ' The Ichiji table is padded the same way, so it keeps the same count as the Kinto
            ' table.
            If MeisaiCount >= IchijiMeisaiCount Then
                AddDataB16x06IchijiMeisai(getMaxMeisaiID(ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai) + 1)
            End If


            '中段の処理
            Dim M_HtsB16x06IchijiMeisaiRow As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = _
                    ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Item(MeisaiCount)

            ' Ichiji fields go into rows 32 to 37 of the same block column, so one block holds a
            ' Kinto record and an Ichiji record together.
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 32), M_HtsB16x06IchijiMeisaiRow.NShisanShurui)         '（一時金のみ）資産の種類
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 33), M_HtsB16x06IchijiMeisaiRow.NShishutsuGaku)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 34), M_HtsB16x06IchijiMeisaiRow.NZenkiShokyakuGakuSoto)       '（一時金のみ）償却額(QV)(前期繰越額)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 35), M_HtsB16x06IchijiMeisaiRow.NZenkiShokyakuGaku)       '（一時金のみ）償却額(QV)(前期繰越額)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 36), M_HtsB16x06IchijiMeisaiRow.NTokiShokyakuGaku)        '（一時金のみ）償却額(QV)(当期分償却額)
            SetNValue(shtKintoShokyaku, New Position(SetMeisaiColumnsCount, 37), M_HtsB16x06IchijiMeisaiRow.NKimatsuChoboGaku)       '（一時金のみ）残存簿価額期末帳簿価額)

            M_HtsB16x06IchijiMeisaiRow = Nothing

            ' Moves to the next block. Block k therefore starts at column k × MeisaiColumnCount.
            SetMeisaiColumnsCount = SetMeisaiColumnsCount + MeisaiColumnCount

        Next

        ' Turns painting back on only if it was on at entry. If Redraw was already off, it is left
        ' off.
        If _redraw <> shtKintoShokyaku.Redraw Then shtKintoShokyaku.Redraw = True
        shtKintoShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StartEdit)

        '残りの列をクリアする(デフォルトは３列分)
        For col As Integer = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count * 5 To 10 Step 4 + 1
            ' The loop starts at the padded Kinto count times 5 and stops at column 10, so
            ' unfilled blocks up to the third are reset with DBNull. For example, a count of 1
            ' resets columns 5 and 10, a count of 0 resets 0, 5 and 10, and a count of 3 or more
            ' skips the loop.
            Call ChangeMeisaiSetting(col, System.DBNull.Value)

        Next

    End Sub

    ''' <summary>
    ''' Reads the detail section back, passing isPageSelect on to the detail reader.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' Returns at once while IsSettingData is True, so the sheet is not read back while data is
        ' being written into it.
        If Me.IsSettingData Then Exit Sub

        GetDataB16x06Meisai(isPageSelect)    '明細欄

    End Sub

End Class

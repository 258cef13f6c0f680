' Partial form code for a detail sheet (shtMeisai) whose entries are laid out as column blocks of
' MeisaiColumnCount columns, with the first block starting at column 8. After a block is added or
' deleted, ReSetResultCell walks the blocks and reapplies each stored record's override flags to
' the result cells, routing each cell through SetCellState to pick a text state. Other helpers
' clear a block's dates, number the blocks, find a block's start column and test whether a block
' is blank. SetData loads the header row into the form controls and then fills the detail sheet,
' with IsSettingData raised while it runs.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Reapplies display states to every block after an add or delete at targetColIndex, keeping
    ''' blocks and records M_HtsB06x04Meisai in step. iMeisaiCount is the record index for the
    ''' current block. For example, with three blocks and a target at block 1: on add, block 0 gets
    ''' record 0, block 1 gets defaults and block 2 gets record 1. On delete, block 0 gets record 0,
    ''' block 1 gets record 2, and block 2 gets record 3 if it exists, or defaults if it does not.
    ''' </summary>
    Private Sub ReSetResultCell(isAddKbn As Boolean, targetColIndex As Integer)
        Dim iMeisaiCount As Integer = 0
        ' Each pass handles one block, with idx as its first column; row cells of the same block
        ' also use idx + 1.
        For idx As Integer = 8 To Me.shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
            ' The added block has no record yet, so it gets default states, and iMeisaiCount is
            ' not advanced; the records after it shift one block to the right.
            If (isAddKbn = True) AndAlso (idx = targetColIndex) Then
                '明細追加
                '「納付課税標準額」
                Call UIUtil.SetResultTextStateEX(Me.shtMeisai, New Position(idx, MeisaiSheetRow.NofuForeignZeigakuKbn), UIUtil.TextState.Rendo)
                '「みなし課税標準額」
                Call UIUtil.SetResultTextStateEX(Me.shtMeisai, New Position(idx, MeisaiSheetRow.MinashiForeignZeigakuKbn), UIUtil.TextState.Rendo)
                '「課税標準額に対する法人税の額」
                Call UIUtil.SetResultTextStateEX(Me.shtMeisai, New Position(idx, MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGakuKbn), UIUtil.TextState.Rendo)
                ' With no stored flags, SetCellState cannot turn RendoUwagaki into the overwritten
                ' state. These six cells then show plain Rendo, or Shudo if that is the shared
                ' state.
                Call SetCellState(idx + 1, MeisaiSheetRow.KojoTaishoForeignNofuUpKbn, Me.m_YenExchangeRateKbnCellState)
                Call SetCellState(idx + 1, MeisaiSheetRow.KojoTaishoForeignMinashiUpKbn, Me.m_YenExchangeRateKbnCellState)
                Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1UpKbn, Me.m_YenExchangeRateKbnCellState)
                Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2UpKbn, Me.m_YenExchangeRateKbnCellState)
                Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1UpKbn, Me.m_YenExchangeRateKbnCellState)
                Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2UpKbn, Me.m_YenExchangeRateKbnCellState)
            Else
                ' At the deleted block, the index skips one record, so each later block shows the
                ' record that follows it and the list closes the gap.
                If idx = targetColIndex AndAlso isAddKbn = False Then
                    iMeisaiCount = iMeisaiCount + 1
                End If
                '明細削除
                If iMeisaiCount < Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Count Then
                    '「納付課税標準額」
                    Call SetCellState(idx, MeisaiSheetRow.NofuForeignZeigakuKbn, CellState.RendoUwagaki, True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).NofuForeignZeigakuKbn)
                    '「みなし課税標準額」
                    Call SetCellState(idx, MeisaiSheetRow.MinashiForeignZeigakuKbn, CellState.RendoUwagaki, True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).MinashiForeignZeigakuKbn)
                    '「課税標準額に対する法人税の額」
                    Call SetCellState(idx, MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGakuKbn, CellState.RendoUwagaki, True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).KojoTaishoForeignKojoHojinzeiGakuKbn)

                    ' Cells in the second column of the block take the shared
                    ' m_YenExchangeRateKbnCellState, but still carry the record's own flag. The
                    ' flag only has an effect when that shared state is RendoUwagaki.
                    Call SetCellState(idx + 1, MeisaiSheetRow.KojoTaishoForeignNofuUpKbn, Me.m_YenExchangeRateKbnCellState,
                                           True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).KojoTaishoForeignNofuUpKbn)
                    Call SetCellState(idx + 1, MeisaiSheetRow.KojoTaishoForeignMinashiUpKbn, Me.m_YenExchangeRateKbnCellState,
                                           True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).KojoTaishoForeignMinashiUpKbn)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1UpKbn, Me.m_YenExchangeRateKbnCellState,
                                           True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).ForeignIdoNofuZogenKingakuCalc1UpKbn)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2UpKbn, Me.m_YenExchangeRateKbnCellState,
                                           True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).ForeignIdoNofuZogenKingakuCalc2UpKbn)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1UpKbn, Me.m_YenExchangeRateKbnCellState,
                                           True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).ForeignIdoMinashiZogenKingakuCalc1UpKbn)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2UpKbn, Me.m_YenExchangeRateKbnCellState,
                                           True, Me.ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai(iMeisaiCount).ForeignIdoMinashiZogenKingakuCalc2UpKbn)

                    ' The index advances only when a record was used, so blocks after the last
                    ' record fall into the default branch below.
                    iMeisaiCount = iMeisaiCount + 1
                Else
                    '「納付課税標準額」
                    Call UIUtil.SetResultTextStateEX(Me.shtMeisai, New Position(idx, MeisaiSheetRow.NofuForeignZeigakuKbn), UIUtil.TextState.Rendo)
                    '「みなし課税標準額」
                    Call UIUtil.SetResultTextStateEX(Me.shtMeisai, New Position(idx, MeisaiSheetRow.MinashiForeignZeigakuKbn), UIUtil.TextState.Rendo)
                    '「課税標準額に対する法人税の額」
                    Call UIUtil.SetResultTextStateEX(Me.shtMeisai, New Position(idx, MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGakuKbn), UIUtil.TextState.Rendo)
                    ' Blocks past the end of the records get the same default states as a newly
                    ' added block.
                    Call SetCellState(idx + 1, MeisaiSheetRow.KojoTaishoForeignNofuUpKbn, Me.m_YenExchangeRateKbnCellState)
                    Call SetCellState(idx + 1, MeisaiSheetRow.KojoTaishoForeignMinashiUpKbn, Me.m_YenExchangeRateKbnCellState)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1UpKbn, Me.m_YenExchangeRateKbnCellState)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2UpKbn, Me.m_YenExchangeRateKbnCellState)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1UpKbn, Me.m_YenExchangeRateKbnCellState)
                    Call SetCellState(idx + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2UpKbn, Me.m_YenExchangeRateKbnCellState)
                End If
            End If
        Next
    End Sub

    ''' <summary>セルの状態を設定します</summary>
    ''' <param name="colIndex">列index</param>
    ''' <param name="rowIndex">行index</param>
    ''' <param name="state">設定するセルの状態</param>
    Private Sub SetCellState(colIndex As Integer, rowIndex As Integer, state As CellState, Optional isSetKbn As Boolean = False,
                             Optional rendoUwagakiKbn As Boolean = False)

        ' Maps the requested CellState to a text state. Shudo ignores both optional flags. Any
        ' state other than Shudo or RendoUwagaki leaves the cell unchanged.
        Dim pos As New Position(colIndex, rowIndex)

        Select Case state
            Case CellState.Shudo
                Call UIUtil.SetResultTextStateEX(Me.shtMeisai, pos, UIUtil.TextState.Shudo)
            Case CellState.RendoUwagaki
                ' Without a stored flag, RendoUwagaki shows as plain Rendo. This is the default
                ' used for new or empty blocks.
                If isSetKbn = False Then
                    Call UIUtil.SetResultTextStateEX(Me.shtMeisai, pos, UIUtil.TextState.Rendo)
                Else
                    ' Only a stored flag set to True shows the cell as overwritten, so both
                    ' optional arguments must be passed to get RendoUwagaki.
                    If rendoUwagakiKbn = False Then
                        Call UIUtil.SetResultTextStateEX(Me.shtMeisai, pos, UIUtil.TextState.Rendo)
                    Else
                        Call UIUtil.SetResultTextStateEX(Me.shtMeisai, pos, UIUtil.TextState.RendoUwagaki)
                    End If
                End If
        End Select
    End Sub

    ''' <summary>日付初期化</summary>
    Private Sub SetDateInit(colIndex As Integer)
        '予定日
        Call HtsCommon.SetNDateValue(Me.shtMeisai, DBNull.Value,
                                MeisaiSheetRow.NofuKakuteibi, colIndex, colIndex + 2, colIndex + 4, colIndex + 6, Me.m_DefaultEra)
        ' Each date is spread across the cells at colIndex, +2, +4 and +6 of its row. Writing
        ' DBNull clears all of them, with m_DefaultEra passed in for the era part.
        Call HtsCommon.SetNDateValue(Me.shtMeisai, DBNull.Value,
                                MeisaiSheetRow.JigyoNendoCalcKikanFrom, colIndex, colIndex + 2, colIndex + 4, colIndex + 6, Me.m_DefaultEra)
        Call HtsCommon.SetNDateValue(Me.shtMeisai, DBNull.Value,
                                MeisaiSheetRow.JigyoNendoCalcKikanTo, colIndex, colIndex + 2, colIndex + 4, colIndex + 6, Me.m_DefaultEra)

    End Sub

    ''' <summary>
    ''' 列番号を設定します
    ''' </summary>
    Private Sub SetColumnNumber()
        ' The count starts at 1, so the block at column 8 is labelled "1", the next block "2", and
        ' so on.
        Dim tKaishuKaisu As Integer = 1

        For idx As Integer = 8 To Me.shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
            ' The label goes in row 0 of each block's first column.
            Me.shtMeisai(idx, 0).Text = tKaishuKaisu.ToString
            tKaishuKaisu = tKaishuKaisu + 1
        Next
    End Sub

    ''' <summary>
    ''' 該当の明細開始列インデックスを取得
    ''' </summary>
    Private Function GetMeisaiStartIndex(ByVal colIndex As Integer) As Integer
        ' Rounds down to the nearest multiple of MeisaiColumnCount; for example, with a block
        ' width of 4, column 13 gives 13 - 1 = 12. This matches the block starts used by the loops
        ' only when 8 is itself a multiple of the width.
        Return colIndex - (colIndex Mod MeisaiColumnCount)
    End Function

    ''' <summary>計算しますか？確認メッセージを表示するべきかを判定する追加仕様</summary>
    Private Function IsBlankMeisai(columnIndex As Integer) As Boolean

        ' Offset from the block's first column to the cell read for a row; 1 means the value sits
        ' in the second column of the block.
        Dim txtColIdx As Integer

        ' The checks run in three groups (text, dates, numbers) and return False at the first
        ' value found. Only a block with nothing in any of these cells returns True.
        For Each row As Integer In {MeisaiSheetRow.CountryName,
                                    MeisaiSheetRow.ShotokuShurui, MeisaiSheetRow.ZeiShumoku,
                                    MeisaiSheetRow.GensenShinkokuFukaKbn,
                                    MeisaiSheetRow.NofuForeignKazeiHyojunCurrencyName,
                                    MeisaiSheetRow.MinashiForeigKisoJoyaku}

            Select Case row
                Case MeisaiSheetRow.ShotokuShurui,
                     MeisaiSheetRow.ZeiShumoku,
                     MeisaiSheetRow.GensenShinkokuFukaKbn
                    ' These three rows are read from the second column of the block; the other
                    ' text rows are read from the first column.
                    txtColIdx = 1
                Case Else
                    txtColIdx = 0
            End Select
            If Not String.IsNullOrEmpty(Me.shtMeisai(columnIndex + txtColIdx, row).Text) Then
                Return False
            End If
        Next

        ' Dates are read back from the same four-cell layout that SetDateInit clears, so a block
        ' just cleared there counts as having no dates.
        For Each row As Integer In {MeisaiSheetRow.NofuKakuteibi,
                                    MeisaiSheetRow.JigyoNendoCalcKikanFrom,
                                    MeisaiSheetRow.JigyoNendoCalcKikanTo}

            If HtsCommon.GetNDateValue(Me.shtMeisai, row, columnIndex, columnIndex + 2, columnIndex + 4, columnIndex + 6) IsNot DBNull.Value Then
                Return False
            End If
        Next

        ' Numbers count as blank when their value is zero after NullReplace.NDec, so an entered 0
        ' is treated the same as an empty cell.
        For Each row As Integer In {MeisaiSheetRow.YenExchangeRate,
                                    MeisaiSheetRow.NofuForeignKazeiHyojun,
                                    MeisaiSheetRow.NofuForeignZeigaku,
                                    MeisaiSheetRow.NofuForeignZeigaku,
                                    MeisaiSheetRow.NofuForeignZeiritsu,
                                    MeisaiSheetRow.NofuForeignZeigakuKojo,
                                    MeisaiSheetRow.MinashiForeignKaziHyojun,
                                    MeisaiSheetRow.MinashiForeignZeiritsu,
                                    MeisaiSheetRow.MinashiForeignZeigaku,
                                    MeisaiSheetRow.MinashiForeignZeigaku,
                                    MeisaiSheetRow.MinashiForeignZeigakuKojo,
                                    MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGaku,
                                    MeisaiSheetRow.KojoTaishoForeignNofuUp,
                                    MeisaiSheetRow.KojoTaishoForeignMinashiUp,
                                    MeisaiSheetRow.ForeignIdoNofuZogenKingaku,
                                    MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up,
                                    MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up,
                                    MeisaiSheetRow.ForeignIdoMinashiZogenKingaku,
                                    MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up,
                                    MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up}

            Select Case row
                Case MeisaiSheetRow.KojoTaishoForeignNofuUp,
                     MeisaiSheetRow.KojoTaishoForeignMinashiUp,
                     MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up,
                     MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up,
                     MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up,
                     MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up
                    ' The Up rows of the block keep their values in the second column, matching
                    ' the idx + 1 cells that ReSetResultCell sets.
                    txtColIdx = 1
                Case Else
                    txtColIdx = 0
            End Select

            If NullReplace.NDec(Me.shtMeisai(columnIndex + txtColIdx, row).Value) <> 0 Then
                Return False
            End If
        Next

        ' Reached only when every text, date and number check found nothing.
        Return True

    End Function

    ''' <summary>データの設定を行います.</summary>
    Private Sub SetData()
        ' IsSettingData stays True across the header load and the detail load. An exception from
        ' either call leaves it True, since it is not reset in a Finally block.
        Me.IsSettingData = True
        Call SetDataB06x04()
        Call SetDataB06x04Meisai()
        Me.IsSettingData = False
    End Sub

    ''' <summary>RdbNo2または№1を選択します</summary>
    Private Sub SetDataB06x04()
        ' Reads row 0 of M_HtsB06x04, so the header table needs at least one row.
        Dim iRow As HtsB06x04Data.M_HtsB06x04Row = Me.ShinkokushoInputData.HtsB06x04Data.M_HtsB06x04(0)
        ' The Boolean flag picks one of the two radio buttons: False selects
        ' optYenExchangeRateKbn0, True selects optYenExchangeRateKbn1.
        If iRow.YenExchangeRateKbn = False Then
            Me.optYenExchangeRateKbn0.Checked = True
        Else
            Me.optYenExchangeRateKbn1.Checked = True
        End If
        ' Each overwritable total gets its overwrite flag from the record's Kbn column before its
        ' value is written.
        Me.txtNofuKojoForeignHojinZeigaku.IsOverWrite = iRow.NofuKojoForeignHojinZeigakuKbn
        HtsCommon.SetNValue(Me.txtNofuKojoForeignHojinZeigaku, iRow.NNofuKojoForeignHojinZeigaku)

        Me.txtMinashiKojoForeignHojinZeigaku.IsOverWrite = iRow.MinashiKojoForeignHojinZeigakuKbn
        HtsCommon.SetNValue(Me.txtMinashiKojoForeignHojinZeigaku, iRow.NMinashiKojoForeignHojinZeigaku)

        ' The two Gengaku totals have no overwrite flag here; only their values are set.
        HtsCommon.SetNValue(Me.txtGengakuNofuKojoForeignHojinZeigaku, iRow.NGengakuNofuKojoForeignHojinZeigaku)
        HtsCommon.SetNValue(Me.txtGengakuMinashiKojoForeignHojinZeigaku, iRow.NGengakuMinashiKojoForeignHojinZeigaku)

    End Sub

End Class

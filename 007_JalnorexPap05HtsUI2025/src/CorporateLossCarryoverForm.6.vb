' Copies one schedule's input screen into ShinkokushoInputData and runs its calculations.
' GetDataBeppyo fills the single header row from the text boxes, and GetDataMeisai turns each
' column block of the shtMeisai sheet into a detail row. CalcBeppyo runs a server calculation
' between GetData and SetData, so screen, data set and results stay in step. CalcControl updates
' only the data set. The blank checks decide which blocks hold input, the date helpers validate
' and clear two dated sheet rows, and ReSetResultCell realigns the revised-amount overwrite flags
' after a block is inserted or deleted.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Writes to row 0 only, so the header table must already hold that row. Each Kbn field records
    ''' whether the user overwrote the matching text box.
    ''' </summary>
    Private Sub GetDataBeppyo()
        With Me.ShinkokushoInputData.HtsB06x23Data.M_HtsB06x23(0)
            .NHojinTokiTatemonoGaku = HtsCommon.GetNValue(txtHojinTokiTatemonoGaku)
            .NHojinTokuteiChushoKigyosha = HtsCommon.GetNValue(txtHojinTokuteiChushoKigyosha)
            .NHojinTokiKojoLimitBunshi = (CType(cboHojinTokiKojoLimitBunshi.SelectedItem, GrapeCity.Win.Input.ListItemBase)).Value
            .NHojinTokiKojoLimit = HtsCommon.GetNValue(txtHojinTokiKojoLimit)
            .HojinTokiKojoLimitKbn = txtHojinTokiKojoLimit.IsOverWrite
            .NHojinTokiShotokuHojinzeigaku = HtsCommon.GetNValue(txtHojinTokiShotokuHojinzeigaku)
            .HojinTokiShotokuHojinzeigakuKbn = txtHojinTokiShotokuHojinzeigaku.IsOverWrite
            .NYokuki1JigyoNendoFrom = HtsCommon.GetNValue(txtYokuki1JigyoNendoFrom)
            .NYokuki1JigyoNendoTo = HtsCommon.GetNValue(txtYokuki1JigyoNendoTo)
            .NYokuki1ZenkiKurikoshigaku = HtsCommon.GetNValue(txtYokuki1ZenkiKurikoshigaku)
            .NYokuki2JigyoNendoFrom = HtsCommon.GetNValue(txtYokuki2JigyoNendoFrom)
            .NYokuki2JigyoNendoTo = HtsCommon.GetNValue(txtYokuki2JigyoNendoTo)
            .NYokuki2ZenkiKurikoshigaku = HtsCommon.GetNValue(txtYokuki2ZenkiKurikoshigaku)
            .NSetsubiGaiyo = HtsCommon.GetNValue(txtSetsubiGaiyo)
        End With
    End Sub

    ''' <summary>
    ''' Column offsets inside one detail block, added to the block's first column. Several names
    ''' share 0 because each belongs to a different row. Only the key entry row (offsets 1 and 5),
    ''' the asset type row (offset 1) and the two date rows (era 0, year 2, month 4, day 6) use
    ''' non-zero positions.
    ''' </summary>
    Private Enum MeisaiColIndex As Integer
        SochihoGaitogo = 0
        KeieiKojoGaitoKbnKo = 1
        KeieiKojoGaitoKbnGo = 5
        JigyoShumoku = 0
        ShisanShuruiGuide = 0
        ShisanShurui = 1
        SetsubiShurui = 0
        Saimoku = 0
        ShutokuDateEra = 0
        ShutokuDateYear = 2
        ShutokuDateMonth = 4
        ShutokuDateDay = 6
        ShiteiJigyoDateEra = 0
        ShiteiJigyoDateYear = 2
        ShiteiJigyoDateMonth = 4
        ShiteiJigyoDateDay = 6
        ShutokuGaku = 0
        AsshukuTsumitatekin = 0
        KaiteiShutokuGaku = 0
    End Enum

    ''' <summary>
    ''' Sheet row of each detail item. Row 0 is the column header, so data rows run from 1 to 11,
    ''' and the literal row numbers in IsBlankColumn follow this order.
    ''' </summary>
    Private Enum MeisaiRowIndex As Integer
        ColumnHeaderRow = 0
        SochihoGaitogo
        KeieiKojoGaitoKbn
        JigyoShumoku
        ShisanShurui
        SetsubiShurui
        Saimoku
        ShutokuDate
        ShiteiJigyoDate
        ShutokuGaku
        AsshukuTsumitatekin
        KaiteiShutokuGaku
    End Enum

    ''' <summary>
    ''' Rebuilds the detail table from scratch on every call. With isPageSelect False every block is
    ''' stored, blank or not, so table row n matches block n. With True, blank blocks are dropped
    ''' and MeisaiID counts only the stored ones, which keeps the IDs consecutive.
    ''' </summary>
    Private Sub GetDataMeisai(ByVal isPageSelect As Boolean)
        ' CInt rounds a fractional quotient rather than truncating it.
        Dim columnSpan As Integer = CInt(shtMeisai.MaxColumns / ColumnCount)

        ' 明細情報を、明細保持情報へ設定
        Me.ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Clear()
        ' Detail blocks start at column 8, and the loop runs columnSpan - 1 times. For example,
        ' MaxColumns 40 with ColumnCount 8 gives columnSpan 5 and blocks at columns 8, 16, 24 and
        ' 32.
        Dim column As Integer = 8
        Dim meisaiIndex As Integer = 0
        For i As Integer = 0 To columnSpan - 2
            ' 明細が全て未入力の場合は保存しない
            If Not isPageSelect OrElse Not IsBlankColumn(column) Then
                ' 明細がある場合は保存する
                Dim meisaiRow As HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow = Me.ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.NewM_HtsB06x23MeisaiRow()
                meisaiRow.JimushoID = UserContext.JimushoID
                meisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                meisaiRow.MeisaiID = meisaiIndex
                meisaiRow.NSochihoGaitogo = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.SochihoGaitogo))
                meisaiRow.NKeieiKojoGaitoKbnKo = shtMeisai(column + MeisaiColIndex.KeieiKojoGaitoKbnKo, MeisaiRowIndex.KeieiKojoGaitoKbn).Text
                meisaiRow.NKeieiKojoGaitoKbnGo = shtMeisai(column + MeisaiColIndex.KeieiKojoGaitoKbnGo, MeisaiRowIndex.KeieiKojoGaitoKbn).Text
                meisaiRow.NJigyoShumoku = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.JigyoShumoku))
                meisaiRow.NShisanShurui = HtsCommon.GetNValue(shtMeisai, New Position(column + MeisaiColIndex.ShisanShurui, MeisaiRowIndex.ShisanShurui))
                meisaiRow.NSetsubiShurui = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.SetsubiShurui))
                meisaiRow.NSaimoku = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.Saimoku))
                ' 年/月/日
                meisaiRow.NShutokuDate = HtsCommon.GetNDateValue(shtMeisai, MeisaiRowIndex.ShutokuDate, column, column + MeisaiColIndex.ShutokuDateYear, column + MeisaiColIndex.ShutokuDateMonth, column + MeisaiColIndex.ShutokuDateDay)
                meisaiRow.NShiteiJigyoDate = HtsCommon.GetNDateValue(shtMeisai, MeisaiRowIndex.ShiteiJigyoDate, column, column + MeisaiColIndex.ShiteiJigyoDateYear, column + MeisaiColIndex.ShiteiJigyoDateMonth, column + MeisaiColIndex.ShiteiJigyoDateDay)
                meisaiRow.NShutokugaku = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.ShutokuGaku))
                meisaiRow.NAsshukuTsumitatekin = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.AsshukuTsumitatekin))
                meisaiRow.NKaiteiShutokuGaku = HtsCommon.GetNValue(shtMeisai, New Position(column, MeisaiRowIndex.KaiteiShutokuGaku))
                ' Row 11 is MeisaiRowIndex.KaiteiShutokuGaku. The write-only state of that cell is
                ' stored as the overwrite flag that ReSetResultCell later reads back.
                meisaiRow.KaiteiShutokuGakuKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(column, 11))

                Me.ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.AddM_HtsB06x23MeisaiRow(meisaiRow)
                meisaiIndex += 1
            End If
            ' Advances to the next block even when the current one was skipped, so a block's sheet
            ' position and its MeisaiID can differ once a blank block is dropped.
            column += ColumnCount
        Next
    End Sub

    ''' <summary>
    ''' 明細１列（３々合算設備も含む）が全て未入力かどうか
    ''' </summary>
    ''' <param name="column">対象列</param>
    ''' <returns>True:未入力, False:入力有り</returns>
    Private Function IsBlankColumn(ByVal column As Integer) As Boolean
        ' The literal rows 1 to 11 follow MeisaiRowIndex. Numeric items count as blank when they
        ' read as 0 or null, text items when they are empty, and dates when GetNDateValue returns
        ' DBNull. Any single entered item falls through to False, while a typed 0 amount still
        ' counts as blank.
        If 0 = NullReplace.NInt(HtsCommon.GetNValue(shtMeisai, New Position(column, 1))) AndAlso String.Empty.Equals(NullReplace.NStr(shtMeisai(column + 1, 2).Text)) AndAlso String.Empty.Equals(NullReplace.NStr(shtMeisai(column + 5, 2).Text)) Then
            '事業の種目
            If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtMeisai, New Position(column, 3)))) Then
                '機械及び装置以外の有形固定資産等(種類)
                If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtMeisai, New Position(column + 1, 4)))) Then
                    '設備の名称
                    If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtMeisai, New Position(column, 5)))) Then
                        '細目
                        If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtMeisai, New Position(column, 6)))) Then
                            '旧合算設備の取得年月日
                            If DBNull.Value Is HtsCommon.GetNDateValue(shtMeisai, MeisaiRowIndex.ShutokuDate, column, column + MeisaiColIndex.ShutokuDateYear, column + MeisaiColIndex.ShutokuDateMonth, column + MeisaiColIndex.ShutokuDateDay) Then
                                '旧合算設備の指定事業年度
                                If DBNull.Value Is HtsCommon.GetNDateValue(shtMeisai, MeisaiRowIndex.ShiteiJigyoDate, column, column + MeisaiColIndex.ShiteiJigyoDateYear, column + MeisaiColIndex.ShiteiJigyoDateMonth, column + MeisaiColIndex.ShiteiJigyoDateDay) Then
                                    '旧合算設備の取得価額
                                    If 0D = NullReplace.NDec(HtsCommon.GetNValue(shtMeisai, New Position(column, 9))) Then
                                        '旧合算設備の圧縮積立金額
                                        If 0D = NullReplace.NDec(HtsCommon.GetNValue(shtMeisai, New Position(column, 10))) Then
                                            '旧合算設備の改定取得価額
                                            If 0D = NullReplace.NDec(HtsCommon.GetNValue(shtMeisai, New Position(column, 11))) Then
                                                '全ての項目が未入力の場合
                                                Return True
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Treats a block as blank unless some cell has both non-empty text and a non-Nothing value. It
    ''' scans every sheet row from 1 and reads the key entry cells at offsets 1 and 5 and the asset
    ''' type at offset 1, the same positions GetDataMeisai uses. Unlike IsBlankColumn, a cell whose
    ''' text shows 0 counts as entered here.
    ''' </summary>
    Private Function IsBlankColumnTsuika(ByVal column As Integer) As Boolean
        For i As Integer = 1 To shtMeisai.Rows.Count - 1
            Select Case i
                Case MeisaiRowIndex.KeieiKojoGaitoKbn
                    ' The key entry row has two cells, and either one being filled makes the block
                    ' non-blank.
                    If shtMeisai(column + 1, i).Text <> "" AndAlso Not shtMeisai(column + 1, i).Value Is Nothing Then
                        Return False
                    End If
                    If shtMeisai(column + 5, i).Text <> "" AndAlso Not shtMeisai(column + 5, i).Value Is Nothing Then
                        Return False
                    End If
                Case MeisaiRowIndex.ShisanShurui
                    If shtMeisai(column + 1, i).Text <> "" AndAlso Not shtMeisai(column + 1, i).Value Is Nothing Then
                        Return False
                    End If
                Case Else
                    If shtMeisai(column, i).Text <> "" AndAlso Not shtMeisai(column, i).Value Is Nothing Then
                        Return False
                    End If
            End Select
        Next i

        Return True
    End Function

    ''' <summary>
    ''' データの再計算（通常処理）
    ''' </summary>
    Private Sub CalcControl()
        ' Sends the whole input data as a DataSet and merges the returned tables back into
        ' ShinkokushoInputData. The screen is neither read before nor refreshed after.
        Dim ret As DataSet = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB06x23CalcLogicGW().CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ret, Me.ShinkokushoInputData)
        ret.Dispose()
        ret = Nothing
    End Sub

    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    Private Sub CalcBeppyo()
        ' Pulls the current screen values first so the calculation sees unsaved edits.
        ' SetData(False) then pushes the results back to the controls.
        GetData(False)
        Dim ret As DataSet = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB06x23CalcLogicGW().CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ret, Me.ShinkokushoInputData)
        SetData(False)
        ret.Dispose()
        ret = Nothing
    End Sub

    ''' <summary>
    ''' 入力後の検証(日付シート)
    ''' </summary>
    ''' <returns>0:問題なし -1:要確認 -2:エラー</returns>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As Position) As Integer
        ' Starts at -2, so while isFunctionShoriKbn is set the method reports an error without
        ' validating anything.
        Dim retStatus As Integer = -2
        If Not Me.isFunctionShoriKbn Then
            ' Passes era, year, month and day as offsets 0, 2, 4 and 6, together with ColumnCount
            ' and the two date rows. MPosition is built row first, the reverse of the column-first
            ' Position used elsewhere here.
            retStatus = HtsCommon.ValidDate(shtMeisai,
               MeisaiColIndex.ShutokuDateEra,
               MeisaiColIndex.ShutokuDateYear,
               MeisaiColIndex.ShutokuDateMonth,
               MeisaiColIndex.ShutokuDateDay,
               {MeisaiRowIndex.ShutokuDate, MeisaiRowIndex.ShiteiJigyoDate},
               ColumnCount,
               isLeaveCell, New MPosition(newPos.Row, newPos.Column, 0))
        End If
        ' A -1 result on a changed sheet triggers a full recalculation. Clearing Modified
        ' afterwards stops a later -1 on an unchanged sheet from recalculating again.
        If retStatus = -1 AndAlso shtMeisai.Modified Then
            Me.CalcBeppyo()
            shtMeisai.Modified = False
        End If
        Return retStatus
    End Function

    ''' <summary>
    ''' Uses the same date layout as ValidDateBySheet, so both work on the same cells. isPageSelect
    ''' is passed straight through.
    ''' </summary>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As Position)
        HtsCommon.DateClearError(shtMeisai,
                                    MeisaiColIndex.ShutokuDateEra,
                                    MeisaiColIndex.ShutokuDateYear,
                                    MeisaiColIndex.ShutokuDateMonth,
                                    MeisaiColIndex.ShutokuDateDay,
                                    {MeisaiRowIndex.ShutokuDate, MeisaiRowIndex.ShiteiJigyoDate},
                                    ColumnCount,
                                    isPageSelect, New MPosition(pos.Row, pos.Column, 0))
    End Sub

    ''' <summary>
    ''' Realigns the overwrite flags of the revised amount cells after a block is inserted (isAddKbn
    ''' True) or deleted at targetColIndex. Flags are read from the detail table in block order, so
    ''' the table must still hold one row per block from before the change. Example with three
    ''' stored rows and a change at the second block: an insert gives flags row0, False, row1, row2.
    ''' A delete gives row0, row2, and then False for the rest.
    ''' </summary>
    Private Sub ReSetResultCell(ByVal isAddKbn As Boolean, ByVal targetColIndex As Integer)
        Dim dataRowIndex As Integer = 0

        For column As Integer = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount
            ' The inserted block always becomes a result cell with its flag cleared and consumes
            ' no table row. Every later block therefore takes the flag of the block that sat to
            ' its left.
            If isAddKbn AndAlso column = targetColIndex Then
                If Not shtMeisai.Controller.IsResultCell(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku)) Then
                    shtMeisai.Controller.SetResultCell(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku), True)
                End If
                shtMeisai.Controller.SetCellWriteOnly(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku), False)
                Continue For
            End If
            ' On delete, the deleted block's row is skipped. The block now at targetColIndex and
            ' those after it take the flags of the blocks that were to their right.
            If (Not isAddKbn AndAlso column = targetColIndex) Then
                dataRowIndex += 1
            End If

            ' The block is made a result cell if it is not one already, and then its write-only
            ' state is copied from the matching row's KaiteiShutokuGakuKbn.
            If dataRowIndex < Me.ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Count Then
                If Not shtMeisai.Controller.IsResultCell(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku)) Then
                    shtMeisai.Controller.SetResultCell(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku), True)
                End If
                shtMeisai.Controller.SetCellWriteOnly(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku), Me.ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai(dataRowIndex).KaiteiShutokuGakuKbn)
                dataRowIndex += 1
            Else
                ' Blocks beyond the stored rows still become result cells but always get the flag
                ' False.
                If Not shtMeisai.Controller.IsResultCell(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku)) Then
                    shtMeisai.Controller.SetResultCell(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku), True)
                End If
                'シートのロック設定
                shtMeisai.Controller.SetCellWriteOnly(New Position(column, MeisaiRowIndex.KaiteiShutokuGaku), False)
            End If
        Next
    End Sub

End Class

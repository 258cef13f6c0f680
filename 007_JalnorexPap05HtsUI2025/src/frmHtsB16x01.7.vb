' Moves data between the B16x01 data set and the screen. SetDataB16x01Meisai paints detail records
' into the shtGenkaShokyaku sheet, and GetData reads the screen back: first into the single header
' row through GetDataB16x01, then into the detail rows through GetDataB16x01Meisai. Each detail
' record fills a seven-row block of the sheet that starts at row 0, 7 or 14. dataIndex picks which
' record goes in the first block, and it is reset together with the hsbGenkaShokyaku scrollbar.
' Redraw is stopped while painting, and nothing is read back while IsSettingData is set.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Infragistics.Win.UltraWinTree
Imports Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine

Partial Public Class frmHtsB16x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region " コントロール項目 "

#End Region

#Region "B16x01明細"

    ''' <summary>
    ''' Fills the sheet from B16x01MeisaiData, starting at record dataIndex. When isPageSelect is
    ''' true it first resets the block settings, the result cells and the scroll position, and pads
    ''' the data with new rows. When it is false it only repaints the current window of records.
    ''' </summary>
    Private Sub SetDataB16x01Meisai(ByVal isPageSelect As Boolean)
        'Render停止
        Me.SheetRedrawChange(False)

        ' Cancelling the current cell first drops any edit in progress before the cells are
        ' cleared and rewritten.
        shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CancelCurrentCell)
        '初期表示またはページ選択の場合、選択欄をクリアする
        If isPageSelect Then
            '適用除外の設定
            Me.ChangeMeisaiSetting(0, DBNull.Value)
            ' Rows 0, 7 and 14 are the top rows of the three record blocks. Passing DBNull resets
            ' each block's input-method setting before the per-record value is applied in the loop
            ' below.
            Me.ChangeMeisaiSetting(7, DBNull.Value)
            Me.ChangeMeisaiSetting(14, DBNull.Value)
            '下部の計算結果欄をクリア
            InitResultCell()
            'スクロールキーを一番上にもっていく
            dataIndex = 0
            ' The maximum is recomputed before the value is moved to Minimum. A LargeChange of 1
            ' makes a click on the track move the value by a single step.
            SetScrollBarMaximum()
            Me.hsbGenkaShokyaku.LargeChange = 1
            Me.hsbGenkaShokyaku.Value = Me.hsbGenkaShokyaku.Minimum
            If 0 < Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count Then
                ' MaxMeisaiID is taken from the last row of the table rather than by searching for
                ' the largest ID. With an empty table it keeps whatever value it already had.
                Me.MaxMeisaiID = _
                    Me.B16x01MeisaiData.M_HtsB16x01Meisai(Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1).MeisaiID
            End If
            '3行未満の場合、行追加をする
            For i As Integer = Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count To MaxDisplayCount - 1
                ' Pads the table up to MaxDisplayCount records so that every display block has a
                ' backing row. For example, with 1 existing row and MaxDisplayCount of 3, the loop
                ' runs for i = 1 and 2. Each new row is passed MaxMeisaiID + 1.
                CreateNewHtsB16x01MeisaiRow(i, Me.MaxMeisaiID + 1)
            Next
        End If

        ' Only data is cleared across the whole sheet. Blocks with no record behind them therefore
        ' show nothing but their number in column 0.
        Dim clearRange = New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtGenkaShokyaku.MaxColumns - 1, Me.shtGenkaShokyaku.MaxRows - 1)
        Me.shtGenkaShokyaku.Clear(clearRange, GrapeCity.Win.ElTabelle.DataTransferMode.Data)

        'データセットの編集
        Dim SheetRow As Integer

        SheetRow = 0
        ' i walks the records on screen, dataIndex through dataIndex + MaxDisplayCount - 1.
        ' SheetRow tracks the top row of the matching seven-row block.
        For i As Integer = dataIndex To dataIndex + MaxDisplayCount - 1
            ' Column 0 shows the one-based record number even when i is past the end of the data.
            ' For example, dataIndex 2 gives 3, 4 and 5.
            Me.SetSheetDBValue(SheetRow, 0, i + 1)
            If i < Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count Then
                Dim B16x01MeisaiRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = _
                    Me.B16x01MeisaiData.M_HtsB16x01Meisai(i)

                ' Amount formatting follows InputMethodKbn. Columns 20, 52, 53, 58 and 59 get the
                ' negated flag, while columns 41 and 50 get the flag itself, so the two groups
                ' always receive opposite values.
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 20), Not B16x01MeisaiRow.InputMethodKbn)
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 41), B16x01MeisaiRow.InputMethodKbn)
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 50), B16x01MeisaiRow.InputMethodKbn)
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 52), Not B16x01MeisaiRow.InputMethodKbn)
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 53), Not B16x01MeisaiRow.InputMethodKbn)
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 58), Not B16x01MeisaiRow.InputMethodKbn)
                Me.SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(SheetRow, 59), Not B16x01MeisaiRow.InputMethodKbn)

                Me.SetSheetDBValue(SheetRow, 1, B16x01MeisaiRow.NInputMethodKbn)
                Me.SetSheetDBValue(SheetRow, 2, B16x01MeisaiRow.NTokiSanshutsuGakuRoundKbn)
                Me.SetSheetDBValue(SheetRow, 3, B16x01MeisaiRow.NShisanShubetsu)
                ' Columns 4 and 5 are written one row below the block's top row, unlike the
                ' columns around them.
                Me.SetSheetDBValue(SheetRow + 1, 4, B16x01MeisaiRow.NShisanShurui)
                Me.SetSheetDBValue(SheetRow + 1, 5, B16x01MeisaiRow.NShisanKouzou)
                Me.SetSheetDBValue(SheetRow, 6, B16x01MeisaiRow.NShisanSaimoku)
                ' HtsCommon.SetNDateValue is given four rows of the block (top, +1, +3 and +5) for
                ' each date column.
                HtsCommon.SetNDateValue(Me.shtGenkaShokyaku, B16x01MeisaiRow.NShutokuDate, 7, SheetRow, SheetRow + 1, SheetRow + 3, SheetRow + 5)
                HtsCommon.SetNDateValue(Me.shtGenkaShokyaku, B16x01MeisaiRow.NJyogyoDate, 8, SheetRow, SheetRow + 1, SheetRow + 3, SheetRow + 5)
                Me.SetSheetDBValue(SheetRow, 9, B16x01MeisaiRow.NTokiShokyakuTsuki)
                Me.SetSheetDBValue(SheetRow, 10, B16x01MeisaiRow.NTaiyoNensu)
                Me.SetSheetDBValue(SheetRow, 11, B16x01MeisaiRow.NShutokuGakuSoto)
                Me.SetSheetDBValue(SheetRow, 12, B16x01MeisaiRow.NShutokuGaku)
                Me.SetSheetDBValue(SheetRow, 13, B16x01MeisaiRow.NAsshukuTsumitateGaku)
                Me.SetSheetDBValue(SheetRow, 14, B16x01MeisaiRow.NSashihikiShutokuGakuUchi)
                Me.SetSheetDBValue(SheetRow, 15, B16x01MeisaiRow.NSashihikiShutokuGaku)
                Me.SetSheetDBValue(SheetRow, 16, B16x01MeisaiRow.NChoboKimatsuChobo)
                Me.SetSheetDBValue(SheetRow, 17, B16x01MeisaiRow.NChoboKimatsuTsumitate)
                Me.SetSheetDBValue(SheetRow, 18, B16x01MeisaiRow.NChoboTsumitateTorikuzushi)
                Me.SetSheetDBValue(SheetRow, 19, B16x01MeisaiRow.NChoboSashihikiChoboSoto)
                Me.SetSheetDBValue(SheetRow, 20, B16x01MeisaiRow.NChoboSashihikiChobo)
                Me.SetSheetDBValue(SheetRow, 21, B16x01MeisaiRow.NChoboSonkinKeijo)
                Me.SetSheetDBValue(SheetRow, 22, B16x01MeisaiRow.NChoboZenkiKurikoshiSoto)
                Me.SetSheetDBValue(SheetRow, 23, B16x01MeisaiRow.NChoboZenkiKurikoshi)
                Me.SetSheetDBValue(SheetRow, 24, B16x01MeisaiRow.NChoboTotal)
                Me.SetSheetDBValue(SheetRow, 25, B16x01MeisaiRow.NZanzonGaku)
                Me.SetSheetDBValue(SheetRow, 26, B16x01MeisaiRow.NKyuSashihikiShutoku)
                Me.SetSheetDBValue(SheetRow, 27, B16x01MeisaiRow.NKyuShokyakukisogaku)
                Me.SetSheetDBValue(SheetRow, 28, B16x01MeisaiRow.NKyuShokyakuRitsu)
                Me.SetSheetDBValue(SheetRow, 29, B16x01MeisaiRow.NKyuSanshutsuGaku1)
                Me.SetSheetDBValue(SheetRow, 30, B16x01MeisaiRow.NKyuZokaRitsu)
                Me.SetSheetDBValue(SheetRow, 31, B16x01MeisaiRow.NKyuZokaGaku)
                Me.SetSheetDBValue(SheetRow, 32, B16x01MeisaiRow.NKyuNormalShokyakuLimit)
                Me.SetSheetDBValue(SheetRow, 33, B16x01MeisaiRow.NKyuSanshutsuGaku2)
                Me.SetSheetDBValue(SheetRow, 34, B16x01MeisaiRow.NShokyakukisogaku)
                Me.SetSheetDBValue(SheetRow, 35, B16x01MeisaiRow.NShokyakuRitsuKakko)
                Me.SetSheetDBValue(SheetRow, 36, B16x01MeisaiRow.NShokyakuRitsu)
                Me.SetSheetDBValue(SheetRow, 37, B16x01MeisaiRow.NSanshutsuGaku)
                Me.SetSheetDBValue(SheetRow, 38, B16x01MeisaiRow.NZokaRitsu)
                Me.SetSheetDBValue(SheetRow, 39, B16x01MeisaiRow.NZokaGaku)
                Me.SetSheetDBValue(SheetRow, 40, B16x01MeisaiRow.NNormalShokyakuLimit)
                Me.SetSheetDBValue(SheetRow, 41, B16x01MeisaiRow.NTokiNormalShokyakuLimit)
                ' KubunNumber goes on the block's second row. Its sub-number is held in the
                ' KubunNumberSub array rather than the sheet, indexed by block: SheetRow 0, 7 and
                ' 14 give 0, 1 and 2.
                Me.SetSheetDBValue(SheetRow + 1, 42, B16x01MeisaiRow.NKubunNumber)
                Me.KubunNumberSub(SheetRow \ 7) = B16x01MeisaiRow.NKubunNumberSub
                ' Column 43 holds three separate texts within one block, on rows +0, +2 and +4.
                Me.SetSheetDBValue(SheetRow, 43, B16x01MeisaiRow.NTekiyoJo)
                Me.SetSheetDBValue(SheetRow + 2, 43, B16x01MeisaiRow.NTekiyoJo2)
                Me.SetSheetDBValue(SheetRow + 4, 43, B16x01MeisaiRow.NTekiyoKo)
                Me.SetSheetDBValue(SheetRow, 44, B16x01MeisaiRow.NTekiyoKbn)
                Me.SetSheetDBValue(SheetRow, 45, B16x01MeisaiRow.NTekiyoJoKoShokyakuRitsu)
                Me.SetSheetDBValue(SheetRow, 46, B16x01MeisaiRow.NSpecialShokyakuLimitSoto)
                Me.SetSheetDBValue(SheetRow, 47, B16x01MeisaiRow.NSpecialShokyakuLimit)
                Me.SetSheetDBValue(SheetRow, 48, B16x01MeisaiRow.NZenkiFusokuGakuUchi)
                Me.SetSheetDBValue(SheetRow, 49, B16x01MeisaiRow.NZenkiFusokuGaku)
                Me.SetSheetDBValue(SheetRow, 50, B16x01MeisaiRow.NTokiAllShokyakuLimitTotal)
                Me.SetSheetDBValue(SheetRow, 51, B16x01MeisaiRow.NTokiShokyakuGaku)
                Me.SetSheetDBValue(SheetRow, 52, B16x01MeisaiRow.NSashihikiShokyakuGakuFusoku)
                Me.SetSheetDBValue(SheetRow, 53, B16x01MeisaiRow.NSashihikiShokyakuGakuChoka)
                Me.SetSheetDBValue(SheetRow, 54, B16x01MeisaiRow.NChokaZenkiKurikoshiGakuSoto)
                Me.SetSheetDBValue(SheetRow, 55, B16x01MeisaiRow.NChokaZenkiKurikoshiGaku)
                Me.SetSheetDBValue(SheetRow, 56, B16x01MeisaiRow.NChokaTokiNinyoFusokuGaku)
                Me.SetSheetDBValue(SheetRow, 57, B16x01MeisaiRow.NChokaTokiNinyoTsumitateGaku)
                Me.SetSheetDBValue(SheetRow, 58, B16x01MeisaiRow.NChokaYokukiKurikoshiGaku)
                Me.SetSheetDBValue(SheetRow, 59, B16x01MeisaiRow.NFusokuYokukiKurikoshiFusokuGaku)
                Me.SetSheetDBValue(SheetRow, 60, B16x01MeisaiRow.NFusokuTokiRoundGaku)
                Me.SetSheetDBValue(SheetRow, 61, B16x01MeisaiRow.NFusokuYokukiKurikoshiGaku)
                Me.SetSheetDBValue(SheetRow, 62, B16x01MeisaiRow.NFusokuYokukiKurikoshiZenkiGaku)
                Me.SetSheetDBValue(SheetRow, 63, B16x01MeisaiRow.NFusokuYokukiKurikoshiTokiGaku)
                Me.SetSheetDBValue(SheetRow, 64, B16x01MeisaiRow.NMergerSpecialShokyakuFusokuGaku)
                Me.SetSheetDBValue(SheetRow, 65, B16x01MeisaiRow.NTekiyo)
                '適用内容をセット
                '適用除外の設定
                Me.ChangeMeisaiSetting(SheetRow, B16x01MeisaiRow.NInputMethodKbn)

                '上書き設定
                Me.SetOverWriteCell(SheetRow, 9, B16x01MeisaiRow.TokiShokyakuTsukiKbn)
                ' Each SetOverWriteCell call, starting with column 9 above, pairs a sheet column
                ' with the Kbn flag of the value written to that same column; for example, column
                ' 15 holds SashihikiShutokuGaku. These column numbers must stay in step with the
                ' SetSheetDBValue columns above.
                Me.SetOverWriteCell(SheetRow, 15, B16x01MeisaiRow.SashihikiShutokuGakuKbn)
                Me.SetOverWriteCell(SheetRow, 24, B16x01MeisaiRow.ChoboTotalKbn)
                Me.SetOverWriteCell(SheetRow, 26, B16x01MeisaiRow.KyuSashihikiShutokuKbn)
                Me.SetOverWriteCell(SheetRow, 27, B16x01MeisaiRow.KyuShokyakukisogakuKbn)
                Me.SetOverWriteCell(SheetRow, 29, B16x01MeisaiRow.KyuSanshutsuGaku1Kbn)
                Me.SetOverWriteCell(SheetRow, 31, B16x01MeisaiRow.KyuZokaGakuKbn)
                Me.SetOverWriteCell(SheetRow, 32, B16x01MeisaiRow.KyuNormalShokyakuLimitKbn)
                Me.SetOverWriteCell(SheetRow, 33, B16x01MeisaiRow.KyuSanshutsuGaku2Kbn)
                Me.SetOverWriteCell(SheetRow, 34, B16x01MeisaiRow.ShokyakukisogakuKbn)
                Me.SetOverWriteCell(SheetRow, 37, B16x01MeisaiRow.SanshutsuGakuKbn)
                Me.SetOverWriteCell(SheetRow, 39, B16x01MeisaiRow.ZokaGakuKbn)
                Me.SetOverWriteCell(SheetRow, 40, B16x01MeisaiRow.NormalShokyakuLimitKbn)
                Me.SetOverWriteCell(SheetRow, 41, B16x01MeisaiRow.TokiNormalShokyakuLimitKbn)
                Me.SetOverWriteCell(SheetRow, 50, B16x01MeisaiRow.TokiAllShokyakuLimitTotalKbn)
                Me.SetOverWriteCell(SheetRow, 51, B16x01MeisaiRow.TokiShokyakuGakuKbn)
                Me.SetOverWriteCell(SheetRow, 63, B16x01MeisaiRow.FusokuYokukiKurikoshiTokiGakuKbn)
                ' Only the local reference is released; the row itself stays in the table.
                B16x01MeisaiRow = Nothing
            End If
            ' Moves to the next block, from 0 to 7 and from 7 to 14. There is no case for 14, so
            ' the stepping covers the three blocks at rows 0, 7 and 14 that were reset at the top.
            Select Case SheetRow
                Case 0
                    SheetRow = 7
                Case 7
                    SheetRow = 14
            End Select
        Next

        'Render再開
        Me.SheetRedrawChange(True)
        ' Cancelling again after redraw resumes leaves no cell in edit mode after repainting.
        shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CancelCurrentCell)
    End Sub

    ''' <summary>
    ''' Reads the screen back into the data set, header first and then details. isPageSelect is only
    ''' passed on to GetDataB16x01Meisai.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' Nothing is read back while IsSettingData is true.
        If Me.IsSettingData Then
            Return
        End If
        Me.GetDataB16x01()
        Me.GetDataB16x01Meisai(isPageSelect)
    End Sub

    ''' <summary>
    ''' Makes sure M_HtsB16x01 has a header row, creating one when the table is empty and otherwise
    ''' using row 0, then stores the remarks from txtBiko in that row.
    ''' </summary>
    Private Sub GetDataB16x01()
        Dim B16x01Row As HtsB16x01Data.M_HtsB16x01Row

        If 0 = Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Count Then
            ' A new header row is keyed by the current office and client taken from UserContext.
            ' Every amount column is then explicitly made null.
            B16x01Row = Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.NewM_HtsB16x01Row
            B16x01Row.JimushoID = UserContext.JimushoID
            B16x01Row.NaibuID = UserContext.Komonsaki.NaibuID
            B16x01Row.SetShutokuGakuSotoNull()
            B16x01Row.SetShutokuGakuNull()
            B16x01Row.SetAsshukuTsumitateGakuNull()
            B16x01Row.SetSashihikiShutokuGakuUchiNull()
            B16x01Row.SetSashihikiShutokuGakuNull()
            B16x01Row.SetChoboKimatsuChoboNull()
            B16x01Row.SetChoboKimatsuTsumitateNull()
            B16x01Row.SetChoboTsumitateTorikuzushiNull()
            B16x01Row.SetChoboSashihikiChoboSotoNull()
            B16x01Row.SetChoboSashihikiChoboNull()
            B16x01Row.SetChoboSonkinKeijoNull()
            B16x01Row.SetChoboZenkiKurikoshiSotoNull()
            B16x01Row.SetChoboZenkiKurikoshiNull()
            B16x01Row.SetChoboTotalNull()
            B16x01Row.SetZanzonGakuNull()
            B16x01Row.SetKyuSashihikiShutokuNull()
            B16x01Row.SetKyuShokyakukisogakuNull()
            B16x01Row.SetKyuSanshutsuGaku1Null()
            B16x01Row.SetKyuZokaGakuNull()
            B16x01Row.SetKyuNormalShokyakuLimitNull()
            B16x01Row.SetKyuSanshutsuGaku2Null()
            B16x01Row.SetShokyakukisogakuNull()
            B16x01Row.SetSanshutsuGakuNull()
            B16x01Row.SetZokaGakuNull()
            B16x01Row.SetNormalShokyakuLimitNull()
            B16x01Row.SetTokiNormalShokyakuLimitNull()
            B16x01Row.SetSpecialShokyakuLimitSotoNull()
            B16x01Row.SetSpecialShokyakuLimitNull()
            B16x01Row.SetZenkiFusokuGakuUchiNull()
            B16x01Row.SetZenkiFusokuGakuNull()
            B16x01Row.SetTokiAllShokyakuLimitTotalNull()
            B16x01Row.SetTokiShokyakuGakuNull()
            B16x01Row.SetSashihikiShokyakuGakuFusokuNull()
            B16x01Row.SetSashihikiShokyakuGakuChokaNull()
            B16x01Row.SetChokaZenkiKurikoshiGakuSotoNull()
            B16x01Row.SetChokaZenkiKurikoshiGakuNull()
            B16x01Row.SetChokaTokiNinyoFusokuGakuNull()
            B16x01Row.SetChokaTokiNinyoTsumitateGakuNull()
            B16x01Row.SetChokaYokukiKurikoshiGakuNull()
            B16x01Row.SetFusokuYokukiKurikoshiFusokuGakuNull()
            B16x01Row.SetFusokuTokiRoundGakuNull()
            B16x01Row.SetFusokuYokukiKurikoshiGakuNull()
            B16x01Row.SetFusokuYokukiKurikoshiZenkiGakuNull()
            B16x01Row.SetFusokuYokukiKurikoshiTokiGakuNull()
            B16x01Row.SetMergerSpecialShokyakuFusokuGakuNull()
        Else
            B16x01Row = Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01(0)
        End If
        ' GetNValue turns the text box contents into the value stored in NTekiyo; this runs for
        ' both new and existing rows.
        B16x01Row.NTekiyo = HtsCommon.GetNValue(txtBiko)

        ' For a newly created row the count is still zero here because the row has not been added
        ' yet. It is therefore added only after its remarks are filled, and an existing row is
        ' never added a second time.
        If 0 = Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Count Then
            Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.AddM_HtsB16x01Row(B16x01Row)
        End If
        B16x01Row = Nothing
    End Sub

#End Region

End Class

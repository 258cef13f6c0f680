' Moves values between the B10x08 data tables and the form, covering both the plain text boxes and
' a five-block detail sheet. The Set routines write every stored field into the controls, while
' the Get routines read back only the input fields and leave calculated fields as they are in the
' tables. CalcBeppyoHtsB10x08 runs GetData, calls the gateway, merges its result and then calls
' SetData, so the screen and the tables stay in step. The sheet helpers map any column to the
' first column of its nine-column block, so that date validation and error clearing reach the
' right era, year, month and day cells.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025.HtsB10x08MeisaiData
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsB10x08Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB10x08
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Offsets from the first column of a block, not absolute columns. Era is at +0, year at +2,
    ''' month at +4 and day at +6, so in the block starting at 9 the day cell is column 15.
    ''' </summary>
    Private Enum ColumnIndexDate
        Era = 0
        Year = 2
        Month = 4
        Day = 6
    End Enum
    ''' <summary>
    ''' Each row holds one field, and each detail entry is a column block rather than a row.
    ''' </summary>
    Private Enum MeisaiSheetRow
        HojinName = 0
        Name = 1
        KokujiDate = 2
        KokujiNumber = 3
        FutanGaku = 4
        SonkinGaku = 5
    End Enum
    ''' <summary>
    ''' First column of each detail block, spaced nine columns apart.
    ''' </summary>
    Private Enum MeisaiColumnStartIndex
        Meisai1 = 0
        Meisai2 = 9
        Meisai3 = 18
        Meisai4 = 27
        Meisai5 = 36
    End Enum

#Region "セット処理"

    '----------------------------------------------------------------------------
    'SetDataB10x08
    'Descript   : データセット（B10x08主データ）
    '----------------------------------------------------------------------------
    Private Sub SetDataB10x08()
        ' Only row 0 of the main table is used, so that row must exist before this runs.
        With Me.ShinkokushoInputData.HtsB10x08Data.M_HtsB10x08(0)
            HtsCommon.SetNValue(txtShahoShinryoGaku, .NShahoShinryoGaku)
            HtsCommon.SetNValue(txtShahoShinryoShahoGaku, .NShahoShinryoShahoGaku)
            HtsCommon.SetNValue(txtShahoSonkinLimitGaku, .NShahoSonkinLimitGaku)
            HtsCommon.SetNValue(txtShahoSonkinKeihiGaku, .NShahoSonkinKeihiGaku)
            HtsCommon.SetNValue(txtShahoSonkinShahoKeihiGaku, .NShahoSonkinShahoKeihiGaku)
            HtsCommon.SetNValue(txtShahoSonkinGaku, .NShahoSonkinGaku)

            HtsCommon.SetNValue(txtSonkinShunyu2500Gaku, .NSonkinShunyu2500Gaku)
            HtsCommon.SetNValue(txtSonkinShunyu2500OverGaku, .NSonkinShunyu2500OverGaku)
            HtsCommon.SetNValue(txtSonkinShunyu3000OverGaku, .NSonkinShunyu3000OverGaku)
            HtsCommon.SetNValue(txtSonkinShunyu4000OverGaku, .NSonkinShunyu4000OverGaku)
            HtsCommon.SetNValue(txtSonkinShunyuTotalGaku, .NSonkinShunyuTotalGaku)
            HtsCommon.SetNValue(txtSonkinKeihi2500Gaku, .NSonkinKeihi2500Gaku)
            HtsCommon.SetNValue(txtSonkinKeihi2500OverGaku, .NSonkinKeihi2500OverGaku)
            HtsCommon.SetNValue(txtSonkinKeihi3000OverGaku, .NSonkinKeihi3000OverGaku)
            HtsCommon.SetNValue(txtSonkinKeihi4000OverGaku, .NSonkinKeihi4000OverGaku)
            HtsCommon.SetNValue(txtSonkinKeihiTotalGaku, .NSonkinKeihiTotalGaku)

            HtsCommon.SetNValue(txtNogyoJotoGenkaGaku, .NNogyoJotoGenkaGaku)
            HtsCommon.SetNValue(txtNogyoJotoKeihiGaku, .NNogyoJotoKeihiGaku)
            HtsCommon.SetNValue(txtNogyoJotoGenkaTotalGaku, .NNogyoJotoGenkaTotalGaku)
            HtsCommon.SetNValue(txtNogyoKojoShuekiGaku, .NNogyoKojoShuekiGaku)
            HtsCommon.SetNValue(txtNogyoKojoGenkaGaku, .NNogyoKojoGenkaGaku)
            HtsCommon.SetNValue(txtNogyoTokuKojoGaku, .NNogyoTokuKojoGaku)
        End With
    End Sub

    '----------------------------------------------------------------------------
    'SetDataB10x08Meisai
    'Descript   : データセット（B10x08明細）
    '----------------------------------------------------------------------------
    Private Sub SetDataB10x08Meisai()
        '描画を停止
        shtTokuteiKikin.Redraw = False
        'アクティブセルをシートの終わりに設定
        shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ControlEnd)

        Dim sheetColumn As Int32 = 0

        Dim targetRow As M_HtsB10x08MeisaiRow
        Dim dateUtil As New Framework.Library.DateUtil
        Dim era As String = ""
        ' Takes the abbreviation of the last entry in DateUtil's era collection and passes that
        ' same value for every date cell below.
        era = dateUtil.JapaneseEraInfoCollectionInfo(dateUtil.JapaneseEraInfoCollectionCount() - 1).Abbreviation()

        ' Entry i is written into block i: entry 0 starts at column 0 and entry 2 starts at column
        ' 18. The detail table needs at least MaxDisplayCount rows. After block Meisai5 no case
        ' advances sheetColumn, so it stays at 36.
        For i As Integer = 0 To MaxDisplayCount - 1
            targetRow = Me.ShinkokushoInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai(i)

            shtTokuteiKikin.SetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.HojinName), targetRow.NTokuteiKikinHojinName)
            shtTokuteiKikin.SetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.Name), targetRow.NTokuteiKikinName)
            ' The date is spread over four cells of the KokujiDate row, each placed at its
            ' ColumnIndexDate offset plus the block start.
            HtsCommon.SetNDateValue(shtTokuteiKikin, targetRow.NTokuteiKikinKokujiDate, MeisaiSheetRow.KokujiDate, ColumnIndexDate.Era + sheetColumn, ColumnIndexDate.Year + sheetColumn, ColumnIndexDate.Month + sheetColumn, ColumnIndexDate.Day + sheetColumn, era)
            ' Unlike the other rows, the notice number sits one column right of the block start.
            shtTokuteiKikin.SetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn + 1, MeisaiSheetRow.KokujiNumber), targetRow.NTokuteiKikinKokujiNumber)
            shtTokuteiKikin.SetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.FutanGaku), targetRow.NTokuteiKikinFutanGaku)
            shtTokuteiKikin.SetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.SonkinGaku), targetRow.NTokuteiKikinSonkinGaku)

            ' Steps to the next block start, and this mapping must match the one in
            ' GetDataB10x08Meisai exactly.
            Select Case sheetColumn
                Case MeisaiColumnStartIndex.Meisai1
                    sheetColumn = MeisaiColumnStartIndex.Meisai2
                Case MeisaiColumnStartIndex.Meisai2
                    sheetColumn = MeisaiColumnStartIndex.Meisai3
                Case MeisaiColumnStartIndex.Meisai3
                    sheetColumn = MeisaiColumnStartIndex.Meisai4
                Case MeisaiColumnStartIndex.Meisai4
                    sheetColumn = MeisaiColumnStartIndex.Meisai5
            End Select
        Next
        '描画を再開
        shtTokuteiKikin.Redraw = True
        'アクティブセルをシートの終わりに設定
        shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ControlEnd)
    End Sub

#End Region

#Region "取得処理"

    '----------------------------------------------------------------------------
    'GetData
    'Descript   : データー取得
    '             入力されたデーターを収集し各データーテーブルに設定する
    '----------------------------------------------------------------------------
    Private Sub GetData()
        ' Fills the main table first and then the detail table, and both write into
        ' ShinkokushoInputData.
        GetDataB10x08()
        GetDataB10x08Meisai()
    End Sub

    '----------------------------------------------------------------------------
    'GetDataB10x08
    'Descript   : データー取得（主データ）
    '----------------------------------------------------------------------------
    Private Sub GetDataB10x08()
        ' Only these seven input fields are read. Limit, total and derived fields such as
        ' NShahoSonkinGaku keep whatever the table holds, which is normally the last gateway
        ' result.
        With Me.ShinkokushoInputData.HtsB10x08Data.M_HtsB10x08(0)
            .NShahoShinryoGaku = HtsCommon.GetNValue(txtShahoShinryoGaku)
            .NShahoShinryoShahoGaku = HtsCommon.GetNValue(txtShahoShinryoShahoGaku)
            .NShahoSonkinKeihiGaku = HtsCommon.GetNValue(txtShahoSonkinKeihiGaku)
            .NShahoSonkinShahoKeihiGaku = HtsCommon.GetNValue(txtShahoSonkinShahoKeihiGaku)

            .NNogyoJotoGenkaGaku = HtsCommon.GetNValue(txtNogyoJotoGenkaGaku)
            .NNogyoJotoKeihiGaku = HtsCommon.GetNValue(txtNogyoJotoKeihiGaku)
            .NNogyoKojoShuekiGaku = HtsCommon.GetNValue(txtNogyoKojoShuekiGaku)
        End With
    End Sub

    '----------------------------------------------------------------------------
    'GetDataB10x08Meisai
    'Descript   : データー取得（明細データ）
    '             入力されたデーターを収集し各データーテーブルに設定する
    '----------------------------------------------------------------------------
    Private Sub GetDataB10x08Meisai()
        ' Issues the same ControlEnd key action that SetDataB10x08Meisai uses around its writes.
        shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ControlEnd)

        Dim sheetColumn As Int32 = 0

        ' Reads the same block layout the Set routine writes: entry i comes from the block whose
        ' first column is 0, 9, 18, 27 or 36.
        For i As Integer = 0 To MaxDisplayCount - 1
            With ShinkokushoInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai(i)
                .NTokuteiKikinHojinName = shtTokuteiKikin.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.HojinName))
                .NTokuteiKikinName = shtTokuteiKikin.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.Name))
                ' Rebuilds one date value from the era, year, month and day cells of the current
                ' block.
                .NTokuteiKikinKokujiDate = HtsCommon.GetNDateValue(shtTokuteiKikin, MeisaiSheetRow.KokujiDate, ColumnIndexDate.Era + sheetColumn, ColumnIndexDate.Year + sheetColumn, ColumnIndexDate.Month + sheetColumn, ColumnIndexDate.Day + sheetColumn)
                ' The notice number is read from block start +1, matching where it was written.
                .NTokuteiKikinKokujiNumber = shtTokuteiKikin.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn + 1, MeisaiSheetRow.KokujiNumber))
                .NTokuteiKikinFutanGaku = shtTokuteiKikin.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.FutanGaku))
                .NTokuteiKikinSonkinGaku = shtTokuteiKikin.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumn, MeisaiSheetRow.SonkinGaku))

                Select Case sheetColumn
                    Case MeisaiColumnStartIndex.Meisai1
                        sheetColumn = MeisaiColumnStartIndex.Meisai2
                    Case MeisaiColumnStartIndex.Meisai2
                        sheetColumn = MeisaiColumnStartIndex.Meisai3
                    Case MeisaiColumnStartIndex.Meisai3
                        sheetColumn = MeisaiColumnStartIndex.Meisai4
                    Case MeisaiColumnStartIndex.Meisai4
                        sheetColumn = MeisaiColumnStartIndex.Meisai5
                End Select
            End With
        Next
    End Sub

#End Region

#Region "計算処理"

    ''' <summary>
    ''' Returns True only for the two amount rows, FutanGaku (4) and SonkinGaku (5). The name, date
    ''' and notice-number rows return False.
    ''' </summary>
    Private Function IsSheetCalcCallNeed(rowIndex As Integer) As Boolean
        Select Case rowIndex
            Case MeisaiSheetRow.FutanGaku, MeisaiSheetRow.SonkinGaku
                Return True
            Case Else
                Return False
        End Select
    End Function

    '----------------------------------------------------------------------------
    'CalcControlHtsB10x08
    'Descript   : コントロール計算処理
    '----------------------------------------------------------------------------
    Private Sub CalcControlHtsB10x08()
        'GW定義
        Dim gw As New HtsB10x08CalcLogicGW()
        ' This empty DataSet is replaced at once by the gateway's return value.
        Dim ds As New DataSet()

        'GW呼び出し
        ds = gw.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        'データーセットされた取得額を内部データーテーブルに取り込む
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        'ガベージコレクション
        ds.Dispose()
        ' Drops the local references after disposal. Unlike CalcBeppyoHtsB10x08, this routine
        ' neither collects input first nor refreshes the controls afterwards, so it only updates
        ' ShinkokushoInputData.
        ds = Nothing
        gw = Nothing
    End Sub

    '----------------------------------------------------------------------------
    'CalcBeppyoHtsB10x08
    'Descript   : 別表計算処理
    '----------------------------------------------------------------------------
    Private Sub CalcBeppyoHtsB10x08()
        'GW定義
        Dim gw As New HtsB10x08CalcLogicGW()
        ' The call order matters. GetData first copies screen input into the tables, the gateway
        ' then works on a DataSet built from them, and SetCalcData and SetData bring the results
        ' back. Skipping GetData would send stale values, and skipping SetData would leave the
        ' screen showing old totals.
        Dim ds As New DataSet()

        '内部データーテーブルに入力データーを取り込む
        GetData()

        'GW呼び出し
        ds = gw.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        'データーセットされた取得額を内部データーテーブルに取り込む
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        '内部データーテーブルのデーターをコントロールにセット
        SetData()

        'ガベージコレクション
        ds.Dispose()
        ds = Nothing
        gw = Nothing
    End Sub

#End Region

#Region "シート列対応"
    ''' <summary>
    ''' Finds the first column of the block that contains col. For example, col 20 is not below 9 or
    ''' 18 but is below 27, so the result is 18. A column at or past MaxColumns matches no case, so
    ''' startIndex keeps its Int32 default of 0.
    ''' </summary>
    Private Function GetMeisaiStartIndex(col As Integer) As Integer
        Dim startIndex As Int32
        Select Case col
            Case Is < MeisaiColumnStartIndex.Meisai2
                startIndex = MeisaiColumnStartIndex.Meisai1
            Case Is < MeisaiColumnStartIndex.Meisai3
                startIndex = MeisaiColumnStartIndex.Meisai2
            Case Is < MeisaiColumnStartIndex.Meisai4
                startIndex = MeisaiColumnStartIndex.Meisai3
            Case Is < MeisaiColumnStartIndex.Meisai5
                startIndex = MeisaiColumnStartIndex.Meisai4
            ' The last block has no fixed end and runs up to the sheet's column count.
            Case Is < shtTokuteiKikin.MaxColumns
                startIndex = MeisaiColumnStartIndex.Meisai5
        End Select
        Return startIndex
    End Function

    ''' <summary>
    ''' Picks the block from the active cell's column rather than from newPos, so it checks the date
    ''' block the cursor is leaving. The initial -2 is always replaced by HtsCommon.ValidDate's
    ''' result, which is returned unchanged.
    ''' </summary>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As GrapeCity.Win.ElTabelle.Position) As Integer
        Dim retCode As Integer = -2
        Dim startIndex = GetMeisaiStartIndex(shtTokuteiKikin.ActivePosition.Column)
        ' The {ColumnIndexDate.Year} array passes the block-relative offset 2 without adding
        ' startIndex. newPos is wrapped as an MPosition whose third argument is 0.
        retCode = HtsCommon.ValidDate(shtTokuteiKikin, ColumnIndexDate.Era + startIndex, ColumnIndexDate.Year + startIndex, ColumnIndexDate.Month + startIndex, ColumnIndexDate.Day + startIndex, {ColumnIndexDate.Year}, shtTokuteiKikin.MaxColumns, isLeaveCell, New GrapeCity.Win.ElTabelle.MPosition(newPos.Row, newPos.Column, 0))
        Return retCode
    End Function

    ''' <summary>
    ''' Unlike ValidDateBySheet, this chooses the block from the column of pos, not from the active
    ''' cell.
    ''' </summary>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As GrapeCity.Win.ElTabelle.Position)
        Dim startIndex = GetMeisaiStartIndex(pos.Column)
        ' Passes the same block-shifted era, year, month and day columns as the validation call,
        ' so errors are cleared on exactly the cells that were checked.
        Call HtsCommon.DateClearError(shtTokuteiKikin, ColumnIndexDate.Era + startIndex, ColumnIndexDate.Year + startIndex, ColumnIndexDate.Month + startIndex, ColumnIndexDate.Day + startIndex, {ColumnIndexDate.Year}, shtTokuteiKikin.MaxColumns, isPageSelect, New GrapeCity.Win.ElTabelle.MPosition(pos.Row, pos.Column, 0))
    End Sub
#End Region

End Class

' Sets up and maintains the cost-amortisation sheet shtGenkaShokyaku and its totals sheet
' shtGenkaShokyakuGokei for the frmHtsB16x04 form. InitshtGenkaShokyaku rebuilds the sheet from a
' base of 15 columns and widens it to fit the detail records. It then resets every block and fills
' sheetMeisaiStateList with one state per block. The SetColumnStateInputKbn methods call
' SetCellState row by row to fix each cell's colour, whether it can be activated, and its
' result-text state. IsCellStateRendoUwagaki reads that state back, and SetCellState and
' SetOverWriteCell use it as a guard, so each of them depends on the state a cell already holds.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

    '---------------------------------------------------------------------------
    '　繰返し項目列数移動処理
    '---------------------------------------------------------------------------
    ''' <summary>繰返し項目列数移動処理を行います。</summary>
    Private Sub InitshtGenkaShokyaku()

        'すべてクリアする
        Me.shtGenkaShokyaku.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtGenkaShokyaku.MaxColumns - 1, Me.shtGenkaShokyaku.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)

        'シートの列数を測定用の列数分に設定
        Me.shtGenkaShokyaku.MaxColumns = 15

        ' The sheet grows only when the record count times MeisaiColumnCount exceeds the 15 base
        ' columns; otherwise it stays at 15 columns. Example: with a block width of 5 and 4
        ' records, MaxColumns becomes 20.
        If Me.shtGenkaShokyaku.MaxColumns < ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count * MeisaiColumnCount Then

            'シートの列数を現在のデータの行数分に設定
            Me.shtGenkaShokyaku.MaxColumns = ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count * MeisaiColumnCount

            'セルの再表示がうまくいかないので強制的に更新
            AffermButton.Focus()

            '列の幅をコピーする
            For i As Integer = 15 To Me.shtGenkaShokyaku.MaxColumns - 1 Step MeisaiColumnCount
                ' The format of the first block (columns 0 to 4 over all rows) is copied to each
                ' new block. Only formats are copied, not values, because the values were cleared
                ' above. In the example of 20 columns, the loop runs once, for i = 15.
                Me.shtGenkaShokyaku.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 4, Me.shtGenkaShokyaku.MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(i, 0), GrapeCity.Win.ElTabelle.DataTransferMode.Format)
                ' Copy transfers formats only, so the five column widths of the first block are
                ' applied to the new block one by one.
                Me.shtGenkaShokyaku.Columns(i).Width = Me.shtGenkaShokyaku.Columns(0).Width
                Me.shtGenkaShokyaku.Columns(i + 1).Width = Me.shtGenkaShokyaku.Columns(1).Width
                Me.shtGenkaShokyaku.Columns(i + 2).Width = Me.shtGenkaShokyaku.Columns(2).Width
                Me.shtGenkaShokyaku.Columns(i + 3).Width = Me.shtGenkaShokyaku.Columns(3).Width
                Me.shtGenkaShokyaku.Columns(i + 4).Width = Me.shtGenkaShokyaku.Columns(4).Width
            Next

            ' This call comes after the copies so that the amount formatting also reaches the
            ' newly added columns.
            Me.shtGenkaShokyaku.Controller.InitCell()   '金額形式の書式設定


            'コピーの場合フォーカスが移せないことがあるため
            Me.shtGenkaShokyaku.Focus()
        End If

        ' The column numbering is rewritten from column 0 before the blocks are reset, because the
        ' sheet may have just been resized.
        ReWriteColNumber(0)

        ' The three blocks at offsets 0, 5 and 10 are the ones that fit in the 15 base columns,
        ' and each is reset with DBNull as its value. Blocks added beyond column 15 are not reset
        ' here.
        ChangeMeisaiSetting(0, DBNull.Value)
        ChangeMeisaiSetting(5, DBNull.Value)
        ChangeMeisaiSetting(10, DBNull.Value)

        'ここでテーブルの列数はわかっている
        '設定状態テーブルも初期設定に合わせる
        sheetMeisaiStateList = New ArrayList
        ' The list gets one entry per whole block, found by integer division. Example: 15 columns
        ' with a block width of 5 give 3 entries, all marked Exist.
        For i As Integer = 0 To Me.shtGenkaShokyaku.MaxColumns \ MeisaiColumnCount - 1
            sheetMeisaiStateList.Add(MeisaiState.Exist)
        Next

    End Sub

    '---------------------------------------------------------------------------
    '　金額欄フォーマット処理
    '---------------------------------------------------------------------------

    ''' <summary>金額欄フォーマット処理を行います。</summary>
    ''' <param name="shtEx">対象となるシート</param>
    ''' <param name="pos">対象となるセル位置</param>
    ''' <param name="isReadOnly">読み取り専用かどうか</param>
    Private Sub SetKingakuFormat(ByVal shtEx As JalnorexSheetEx, ByVal pos As GrapeCity.Win.ElTabelle.Position, ByVal isReadOnly As Boolean)

        ' The cell's editor must be a NumberEditor. Otherwise DirectCast throws an
        ' InvalidCastException.
        Dim editor As GrapeCity.Win.ElTabelle.Editors.NumberEditor
        editor = DirectCast(shtEx.Item(pos.Column, pos.Row).Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
        ' Format and DisplayFormat are converted the same way. The editor is then assigned back to
        ' the cell so that the changed formats take effect.
        editor.Format = ConvertKingakuFormat(editor.Format, isReadOnly)
        editor.DisplayFormat = ConvertKingakuFormat(editor.DisplayFormat, isReadOnly)
        shtEx.Item(pos.Column, pos.Row).Editor = editor

    End Sub

    ''' <summary>金額形式へ変換します。</summary>
    ''' <param name="format">対象となる数値形式</param>
    ''' <param name="isRendoOnly">読み取り専用かどうか</param>
    ''' <returns>変換された数値形式</returns>
    Private Function ConvertKingakuFormat(ByVal format As GrapeCity.Win.ElTabelle.Editors.NumberFormat, ByVal isRendoOnly As Boolean) As GrapeCity.Win.ElTabelle.Editors.NumberFormat

        ' Digit must be non-empty here, because the code below cuts off its last character.
        Dim digit As String = format.Digit

        '小数点がある場合は何もしない
        If digit.IndexOf("."c) > 0 Then
            Return format
        End If

        ' Only the last character of the digit pattern changes. A read-only cell gets "0", so it
        ' shows a 0 when the value is zero; an input cell gets "#", so a zero can show as blank.
        ' Example: "######" becomes "#####0" when read-only.
        If isRendoOnly Then
            digit = digit.Substring(0, digit.Length - 1) & "0"
        Else
            digit = digit.Substring(0, digit.Length - 1) & "#"
        End If
        ' A new NumberFormat is built that keeps the positive and negative prefixes and suffixes.
        ' Its last two arguments are passed as empty strings.
        format = New GrapeCity.Win.ElTabelle.Editors.NumberFormat(digit, format.PositivePrefix, format.PositiveSuffix, format.NegativePrefix, format.NegativeSuffix, "", "")
        Return format

    End Function

    '---------------------------------------------------------------------------
    '　上書き入力設定
    '---------------------------------------------------------------------------

    ''' <summary>連動上書きセルに上書き入力かどうかを設定します。</summary>
    ''' <param name="col">情報を設定する列</param>
    ''' <param name="row">情報を設定する行</param>
    ''' <remarks>isOverWrite=Trueは上書き入力を、isOverWrite=Falseは非上書き入力を意味します。</remarks>
    Private Sub SetOverWriteCell(ByVal col As Integer, ByVal row As Integer, ByVal isOverWrite As Boolean)

        ' Only cells that are currently activatable result cells in the Overwrite or Reference
        ' state are changed. Any other cell is left as it is.
        If IsCellStateRendoUwagaki(col, row) Then shtGenkaShokyaku.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(col, row), isOverWrite)

    End Sub

#Region "結果セル関連処理"

    ''' <summary>結果セルを設定します。</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    Private Sub SetResultCell(ByVal col As Integer, ByVal row As Integer)

        Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)
        ' The cell is marked as a result cell only if it is not one yet, so repeated calls do
        ' nothing.
        If shtGenkaShokyaku.Controller.IsResultCell(pos) = False Then
            shtGenkaShokyaku.Controller.SetResultCell(pos, True)
        End If

    End Sub

    ''' <summary>結果セル状態を設定します。</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <param name="status">設定する状態</param>
    Private Sub SetResultTextState(ByVal col As Integer, ByVal row As Integer, ByVal status As UIUtil.TextState)

        Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)
        UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, status)

        ' The Disabled state also paints the disabled background and blocks activation.
        ' CanActivate is written only when its value actually changes.
        If status = UIUtil.TextState.Disabled Then
            shtGenkaShokyaku.Controller.SetCellBackColor(pos, shtGenkaShokyaku.DisabledBackColor)
            If shtGenkaShokyaku.Item(col, row).CanActivate Then shtGenkaShokyaku.Item(col, row).CanActivate = False
        ElseIf status <> UIUtil.TextState.Disabled Then
            ' Any state other than Disabled only makes the cell activatable again. The background
            ' colour is not reset here, so callers that need a different colour must set it
            ' separately.
            If Not shtGenkaShokyaku.Item(col, row).CanActivate Then shtGenkaShokyaku.Item(col, row).CanActivate = True
        End If

    End Sub

    ''' <summary>結果セル状態を取得します。</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <returns>結果セル状態</returns>
    Private Function GetResultTextState(ByVal col As Integer, ByVal row As Integer) As UIUtil.TextState

        Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)
        ' A cell that is not a result cell reports None and is not passed to UIUtil.
        If shtGenkaShokyaku.Controller.IsResultCell(pos) = False Then
            Return UIUtil.TextState.None
        Else
            Return UIUtil.GetResultTextStateEX(shtGenkaShokyaku, pos)
        End If

    End Function

#End Region

    ''' <summary>セルに設定された値をデータソース用の値として取得します。</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <returns>データソース用の値</returns>
    Private Function GetSheetDBValue(ByVal col As Integer, ByVal row As Integer) As Object

        Return shtGenkaShokyaku.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(col, row))

    End Function

    ''' <summary>セルに値を設定します。</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <param name="val">設定する値</param>
    Private Sub SetSheetDBValue(ByVal col As Integer, ByVal row As Integer, ByVal val As Object)

        ' DateTime values are written straight to the cell value and skip the controller's
        ' conversion. Every other value goes through SetDBValue, including Nothing and DBNull.
        If Not val Is Nothing AndAlso TypeOf val Is DateTime Then
            shtGenkaShokyaku.Item(col, row).Value = val
        Else
            shtGenkaShokyaku.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(col, row), val)
        End If

    End Sub

    ''' <summary>セルに値を設定します</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <param name="val">設定する値</param>
    Private Sub SetTotalSheetDBValue(ByVal col As Integer, ByVal row As Integer, ByVal val As Object)

        ' This follows the same DateTime rule as SetSheetDBValue, but it writes to the totals
        ' sheet shtGenkaShokyakuGokei.
        If Not val Is Nothing AndAlso TypeOf val Is DateTime Then
            shtGenkaShokyakuGokei.Item(col, row).Value = val
        Else
            shtGenkaShokyakuGokei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(col, row), val)
        End If

    End Sub

    ''' <summary>セルの計算された値を取得します。</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <returns>値が設定されていない場合は0を返します。</returns>
    Private Function GetCalcValue(ByVal col As Integer, ByVal row As Integer) As Decimal

        Return shtGenkaShokyaku.Controller.GetCalculateValue(New GrapeCity.Win.ElTabelle.Position(col, row))

    End Function

    ''' <summary>明細入力単位の列毎のセルの入力状態を設定します。</summary>
    ''' <param name="col"> 対象となる列</param>
    Private Sub SetColumnStateInputKbnMeisai(ByVal col As Integer)

        ' The lease kind of the column decides which of the three row groups (rows 9 to 14, rows
        ' 15 to 22 plus 32, and rows 23 to 26) are open for input and which are grayed out. A kind
        ' that matches none of the three branches leaves those rows unchanged.
        Dim kbn As LeaseKbn = GetLeaseKbn(col)

        ' For this kind, rows 9 to 14 take input and rows 12 and 14 are linked only. Rows 15 to 26
        ' and row 32 are grayed out, and graying out also clears their values.
        If kbn = LeaseKbn.KyuKokugaiLease Then

            '主動セル設定
            SetCellState(col, 9, CellState.Syudo)
            SetCellState(col, 10, CellState.Syudo)
            SetCellState(col, 11, CellState.Syudo)
            SetCellState(col, 12, CellState.RendoOnly)
            SetCellState(col, 13, CellState.Syudo)
            SetCellState(col, 14, CellState.RendoOnly)

            '灰色セル設定
            SetCellState(col, 15, CellState.GrayOut)
            SetCellState(col, 16, CellState.GrayOut)
            SetCellState(col, 17, CellState.GrayOut)
            SetCellState(col, 18, CellState.GrayOut)
            SetCellState(col, 19, CellState.GrayOut)
            SetCellState(col, 20, CellState.GrayOut)
            SetCellState(col, 21, CellState.GrayOut)
            SetCellState(col, 22, CellState.GrayOut)
            SetCellState(col, 23, CellState.GrayOut)
            SetCellState(col, 24, CellState.GrayOut)
            SetCellState(col, 25, CellState.GrayOut)
            SetCellState(col, 26, CellState.GrayOut)
            SetCellState(col, 32, CellState.GrayOut)
        ElseIf kbn = LeaseKbn.KyuLeaseData Then

            '主動セル設定
            SetCellState(col, 15, CellState.Syudo)
            SetCellState(col, 16, CellState.Syudo)
            SetCellState(col, 17, CellState.Syudo)
            SetCellState(col, 18, CellState.Syudo)
            SetCellState(col, 19, CellState.Syudo)
            SetCellState(col, 20, CellState.RendoOnly)
            SetCellState(col, 21, CellState.Syudo)
            SetCellState(col, 22, CellState.RendoOnly)
            SetCellState(col, 32, CellState.Syudo)

            '灰色セル設定
            SetCellState(col, 9, CellState.GrayOut)
            SetCellState(col, 10, CellState.GrayOut)
            SetCellState(col, 11, CellState.GrayOut)
            SetCellState(col, 12, CellState.GrayOut)
            SetCellState(col, 13, CellState.GrayOut)
            SetCellState(col, 14, CellState.GrayOut)

            SetCellState(col, 23, CellState.GrayOut)
            SetCellState(col, 24, CellState.GrayOut)
            SetCellState(col, 25, CellState.GrayOut)
            SetCellState(col, 26, CellState.GrayOut)
        ElseIf kbn = LeaseKbn.LeaseDataTeigakuhou Then

            '主動セル設定
            SetCellState(col, 23, CellState.Syudo)
            SetCellState(col, 24, CellState.Syudo)
            SetCellState(col, 25, CellState.Syudo)
            SetCellState(col, 26, CellState.RendoOnly)

            '灰色セル設定
            SetCellState(col, 9, CellState.GrayOut)
            SetCellState(col, 10, CellState.GrayOut)
            SetCellState(col, 11, CellState.GrayOut)
            SetCellState(col, 12, CellState.GrayOut)
            SetCellState(col, 13, CellState.GrayOut)
            SetCellState(col, 14, CellState.GrayOut)
            SetCellState(col, 15, CellState.GrayOut)
            SetCellState(col, 16, CellState.GrayOut)
            SetCellState(col, 17, CellState.GrayOut)
            SetCellState(col, 18, CellState.GrayOut)
            SetCellState(col, 19, CellState.GrayOut)
            SetCellState(col, 20, CellState.GrayOut)
            SetCellState(col, 21, CellState.GrayOut)
            SetCellState(col, 22, CellState.GrayOut)
            SetCellState(col, 32, CellState.GrayOut)

        End If

        '初期状態
        SetCellState(col, 1, CellState.Syudo)
        SetCellState(col, 2, CellState.Syudo)
        SetCellState(col, 3, CellState.Syudo)
        SetCellState(col, 4, CellState.Syudo)
        ' Rows 4 and 5 use two columns per block, so the cell at col + 1 is set as well.
        SetCellState(col + 1, 4, CellState.Syudo)
        SetCellState(col, 5, CellState.Syudo)
        SetCellState(col + 1, 5, CellState.Syudo)
        SetCellState(col, 6, CellState.Syudo)
        SetCellState(col, 7, CellState.Syudo)
        SetCellState(col, 8, CellState.Syudo)

        'リース料計算欄部分
        SetCellState(col, 27, CellState.Syudo)
        SetCellState(col, 28, CellState.Syudo)
        SetCellState(col, 29, CellState.Syudo)
        SetCellState(col, 30, CellState.Syudo)
        SetCellState(col, 31, CellState.RendoOnly)

        'リース資産計算欄部分
        SetCellState(col, 33, CellState.Syudo)
        SetCellState(col, 34, CellState.Syudo)
        ' Row 35 becomes linked-overwrite. SetCellState skips a cell that is already in the
        ' Overwrite or Reference state, so a switch the user has made is kept when the lease kind
        ' changes.
        SetCellState(col, 35, CellState.RendoUwagaki)

        '加算額欄部分

        SetCellState(col, 36, CellState.Syudo)
        SetCellState(col, 37, CellState.RendoOnly)
        SetCellState(col, 38, CellState.RendoOnly)
        SetCellState(col, 39, CellState.Syudo)
        SetCellState(col, 40, CellState.Syudo)
        SetCellState(col, 41, CellState.Syudo)
        SetCellState(col, 42, CellState.Syudo)
        SetCellState(col, 43, CellState.RendoOnly)

    End Sub

    ''' <summary>集計単位の列毎のセルの入力状態を設定します。</summary>
    ''' <param name="col">対象となる列</param>
    Private Sub SetColumnStateInputKbnTotal(ByVal col As Integer)

        '実際は無効だが、手入力する必要があるかもしれないので集計も含めておく
        SetCellState(col + 0, 1, CellState.Syudo)   '事業年度 
        ' The totals column uses a fixed layout that does not depend on the lease kind. Grayed
        ' rows here lose their values, just as they do in the detail layout.
        SetCellState(col + 0, 2, CellState.GrayOut)
        SetCellState(col + 0, 3, CellState.GrayOut)
        SetCellState(col + 0, 4, CellState.Syudo)    '物件コード・名称集計単位
        SetCellState(col + 1, 4, CellState.Syudo)    '物件コード・名称集計単位
        SetCellState(col + 0, 5, CellState.GrayOut)
        SetCellState(col + 1, 5, CellState.GrayOut)
        SetCellState(col + 0, 6, CellState.GrayOut)
        SetCellState(col + 0, 7, CellState.GrayOut)
        SetCellState(col + 0, 8, CellState.GrayOut)

        SetCellState(col + 0, 9, CellState.Syudo)
        SetCellState(col + 0, 10, CellState.Syudo)
        SetCellState(col + 0, 11, CellState.Syudo)
        SetCellState(col + 0, 12, CellState.RendoOnly)
        SetCellState(col + 0, 13, CellState.GrayOut)
        SetCellState(col + 0, 14, CellState.Syudo)

        SetCellState(col + 0, 15, CellState.Syudo)
        SetCellState(col + 0, 16, CellState.Syudo)
        SetCellState(col + 0, 17, CellState.Syudo)
        SetCellState(col + 0, 18, CellState.Syudo)
        SetCellState(col + 0, 19, CellState.Syudo)
        SetCellState(col + 0, 20, CellState.RendoOnly)
        SetCellState(col + 0, 21, CellState.GrayOut)
        SetCellState(col + 0, 22, CellState.Syudo)

        'リース料計算欄部分
        SetCellState(col + 0, 23, CellState.Syudo)
        SetCellState(col + 0, 24, CellState.Syudo)
        SetCellState(col + 0, 25, CellState.GrayOut)
        SetCellState(col + 0, 26, CellState.Syudo)
        SetCellState(col + 0, 27, CellState.GrayOut)
        SetCellState(col + 0, 28, CellState.GrayOut)
        SetCellState(col + 0, 29, CellState.GrayOut)
        SetCellState(col + 0, 30, CellState.Syudo)
        SetCellState(col + 0, 31, CellState.Syudo)

        'リース資産計算欄部分
        SetCellState(col + 0, 33, CellState.GrayOut)
        SetCellState(col + 0, 32, CellState.GrayOut)
        SetCellState(col + 0, 34, CellState.GrayOut)
        ' Unlike the detail columns, row 35 of a totals column is a plain input cell rather than
        ' linked-overwrite.
        SetCellState(col + 0, 35, CellState.Syudo)

        '加算額欄部分
        SetCellState(col + 0, 36, CellState.Syudo)
        SetCellState(col + 0, 37, CellState.Syudo)
        SetCellState(col + 0, 38, CellState.Syudo)
        SetCellState(col + 0, 39, CellState.Syudo)
        SetCellState(col + 0, 40, CellState.Syudo)
        SetCellState(col + 0, 41, CellState.Syudo)
        SetCellState(col + 0, 42, CellState.Syudo)
        SetCellState(col + 0, 43, CellState.Syudo)

    End Sub

    ''' <summary>指定された列、行に状態を設定します</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <param name="state">設定するセルの状態</param>
    Private Sub SetCellState(ByVal col As Integer, ByVal row As Integer, ByVal state As CellState)

        Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)

        Dim editor As GrapeCity.Win.ElTabelle.Editors.NumberEditor

        ' Each state sets the background colour and whether the cell can be activated. Only the
        ' linked states and Syudo also touch the result-text state, and only for result cells. A
        ' state outside these four cases changes nothing.
        Select Case state
            Case frmHtsB16x04.CellState.Syudo
                ' A non-number editor is treated as having no editor. An input cell whose edit
                ' pattern is "######" and whose display pattern is "##" gets the highlight colour;
                ' any other input cell gets the standard window colour.
                If TypeOf shtGenkaShokyaku.Item(col, row).Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
                    editor = DirectCast(shtGenkaShokyaku.Item(col, row).Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
                Else
                    editor = Nothing
                End If
                '金額欄の主動セルの設定　小数点を設定しないで計算後に小数点を生成するように対応
                If Not editor Is Nothing AndAlso editor.Format.Digit = "######" AndAlso editor.DisplayFormat.Digit = "##" Then
                    shtGenkaShokyaku.Controller.SetCellBackColor(pos, System.Drawing.Color.FromArgb(&HFF, &HFF, &HC0))
                Else
                    shtGenkaShokyaku.Controller.SetCellBackColor(pos, SystemColors.Window)
                End If
                shtGenkaShokyaku.Item(col, row).CanActivate = True
                ' Returning a result cell to input clears its result-text state to None. Other
                ' cells keep whatever text state they have.
                If shtGenkaShokyaku.Controller.IsResultCell(pos) Then UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, UIUtil.TextState.None)

            Case frmHtsB16x04.CellState.RendoUwagaki
                ' Cells that already report Overwrite or Reference are left untouched, so their
                ' Reference state is not forced back to Overwrite.
                If IsCellStateRendoUwagaki(col, row) = True Then Return
                shtGenkaShokyaku.Controller.SetCellBackColor(pos, shtGenkaShokyaku.UseOverWriteBackColor)
                shtGenkaShokyaku.Item(col, row).CanActivate = True
                ' The cell is made a result cell first, because the Overwrite text state is only
                ' tracked for result cells.
                If shtGenkaShokyaku.Controller.IsResultCell(pos) = False Then shtGenkaShokyaku.Controller.SetResultCell(pos, True)
                UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, UIUtil.TextState.Overwrite)

            Case frmHtsB16x04.CellState.RendoOnly
                shtGenkaShokyaku.Controller.SetCellBackColor(pos, shtGenkaShokyaku.DisabledBackColor)
                shtGenkaShokyaku.Item(col, row).CanActivate = False
                ' Linked-only cells are blocked from activation. If the cell is a result cell, its
                ' text state also becomes Disabled.
                If shtGenkaShokyaku.Controller.IsResultCell(pos) Then UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, UIUtil.TextState.Disabled)

            Case frmHtsB16x04.CellState.GrayOut
                ' Graying out discards the cell's value. Changing a lease kind therefore clears
                ' the inputs in the rows that kind does not use.
                shtGenkaShokyaku.Item(col, row).Value = Nothing
                shtGenkaShokyaku.Controller.SetCellBackColor(pos, shtGenkaShokyaku.GrayAreaColor)
                shtGenkaShokyaku.Item(col, row).CanActivate = False

        End Select

    End Sub

    ''' <summary>現在のセル状態が連動上書きかどうか</summary>
    ''' <param name="col">対象となる列</param>
    ''' <param name="row">対象となる行</param>
    ''' <returns>現在のセル状態が連動上書きならTrue</returns>
    Private Function IsCellStateRendoUwagaki(ByVal col As Integer, ByVal row As Integer) As Boolean

        Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)
        ' Only a cell that is both activatable and a result cell can qualify. A linked-only cell
        ' has CanActivate set to False, so it returns False whatever text state it holds.
        If shtGenkaShokyaku.Item(col, row).CanActivate AndAlso _
           shtGenkaShokyaku.Controller.IsResultCell(pos) Then

            ' Overwrite and Reference both count as linked-overwrite.
            If (UIUtil.GetResultTextStateEX(shtGenkaShokyaku, pos) = UIUtil.TextState.Overwrite) OrElse _
               (UIUtil.GetResultTextStateEX(shtGenkaShokyaku, pos) = UIUtil.TextState.Reference) Then
                Return True
            End If

        End If
        ' This is reached when the cell is inactive, is not a result cell, or holds any other text
        ' state.
        Return False

    End Function
End Class

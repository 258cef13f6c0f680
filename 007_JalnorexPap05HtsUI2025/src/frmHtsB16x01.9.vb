' Partial form code for a sheet (shtGenkaShokyaku) laid out in blocks of MeisaiColumnCount
' columns, one block per detail. The value in row 1 of a block's first column selects the block's
' input method. That value drives which rows are recalculated, and whether the block is set up as
' a detail (manual, linked and linked-override cells) or as a total. Loading a record runs in a
' fixed order: the input method must already be in row 1, then cell states are assigned, and only
' then are override flags from the DB record applied, because those flags only touch cells already
' in the linked-override state. Other helpers toggle function-key captions, adjust amount formats
' and route DB values through the sheet controller.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.ShisetsuArgument
Imports Jalnorex.Pap05.Common2.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Excel = Microsoft.Office.Interop.Excel
Imports Jalnorex.Pap05.Common2.Data

Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "プロパティ"
#End Region

#Region "画面セットアップ系"
#Region "処理の有効化・無効化"
    ''' <summary>
    ''' 列操作用ファンクションキーを有効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()
        ' Assigns captions and enables F6–F8 and Shift+F6/F7 for adding, inserting and deleting
        ' columns and moving a detail forward or back; does nothing when no function-key control
        ' is attached.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = "列追加"
            UclBaseFunction.F6Enabled = True
            UclBaseFunction.F7KeyText = "列挿入"
            UclBaseFunction.F7Enabled = True
            UclBaseFunction.F8KeyText = "列削除"
            UclBaseFunction.F8Enabled = True
            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True
            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 案内用ファンクションキーを有効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionGuide()
        ' Enables Shift+F2/F3 with captions for stepping the guide forward and back; a missing
        ' function-key control makes this a no-op.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF2Enabled = True
            UclBaseFunction.SF3KeyText = "案内後退"
            UclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 結果用ファンクションキーを有効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionResult()
        ' Only F5 is touched here; its caption switches overwrite mode for result cells.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 列操作用ファンクションキーを無効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()
        ' Mirror of EnabledFunction: it clears the captions to empty strings and disables the same
        ' five keys, so the two calls can be alternated freely.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False
            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 案内用ファンクションキーを無効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionGuide()
        ' Clears and disables the same two shifted keys that EnabledFunctionGuide turns on.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF2KeyText = ""
            UclBaseFunction.SF2Enabled = False
            UclBaseFunction.SF3KeyText = ""
            UclBaseFunction.SF3Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 結果用ファンクションキーを無効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionResult()
        ' Clears and disables F5, undoing EnabledFunctionResult.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If
    End Sub
#End Region

#End Region

#Region "イベントメソッド"
#Region "フォームイベント"
#End Region

#Region "シート内リンク"

#End Region

#Region "シートイベント"

#End Region
#End Region

#Region "共通処理"
#End Region

#Region "制御系"
    ''' <summary>
    ''' 結果明細行の簡易入力の設定
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="kbn">区分</param>
    ''' <remarks></remarks>
    Private Sub ChangeMeisaiSetting(ByVal col As Integer, ByVal kbn As Object)
        Dim total As Boolean = False

        ' A DBNull input-method value is treated like 0. A non-null value that cannot be converted
        ' to Integer throws on the CType below.
        If TypeOf (kbn) Is DBNull Then
            total = True
        Else
            If CType(kbn, Integer) = 0 Then             '0:明細 1:合計
                total = True
            Else
                total = False
            End If
        End If

        ' The local flag is True for DBNull or 0, which selects the detail layout. Any other
        ' value, for example 1, selects the total layout.
        If total = True Then
            SetColumnStateInputKbnMeisai(col)
        Else
            SetColumnStateInputKbnTotal(col)
        End If

    End Sub

    ''' <summary>
    ''' 項目計算が必要な項目かどうか
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <returns>True:必要 False:不要</returns>
    ''' <remarks></remarks>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean
        ' The rows that need recalculation depend on the block's input method, so the same row
        ' number can differ. For example, row 20 returns True only for a total block, and rows 2
        ' and 5 only for a detail block.
        If InputMethodKbn.Meisai = GetInputMethodKbn(col) Then
            Select Case row
                Case 1, 2, 3, 4, _
                     5, 6, 7, 8, _
                     9, _
                     10, 11, 12, 13, _
                     14, 15, 16, 17, _
                     18, 19, 21, 22, _
                     23, _
                     24, 25, 26, 27, _
                     28, 29, 30, 31, _
                     32, 33, 34, _
                     35, 36, 37, 38, _
                     39, 40, 41, 42, _
                     45, 46, 47, 48, _
                     49, 50, 51, _
                     54, _
                     55, 56, 57, 60, _
                     63, 64
                    Return True
                Case Else
                    Return False
            End Select
        Else
            ' Covers the total layout and any other input-method value, since everything not equal
            ' to Meisai lands here.
            Select Case row
                Case 1, 3, 4, _
                10, 11, 12, 13, 14, 15, _
                19, 20, _
                24, _
                27, 29, 31, 32, 33, _
                34, 37, 39, 40, 41, _
                42, 45, 46, 47, _
                48, 49, 50, 51, 52, _
                53, 54, 55, 56, 57, _
                58, 59, 60, _
                64
                    Return True
                Case Else
                    Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' 入力区分の取得
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <returns>入力区分</returns>
    ''' <remarks></remarks>
    Private Function GetInputMethodKbn(ByVal col As Integer) As InputMethodKbn
        ' Snaps the column down to the first column of its block, because the input method is
        ' stored only there. For example, with a block width of 7, column 10 becomes 7.
        col -= col Mod MeisaiColumnCount
        ' An empty cell or a value of 0 means detail input, and 1 means total input. Non-numeric
        ' text would make CInt throw.
        If shtGenkaShokyaku(col, 1).Text.Length = 0 OrElse CInt(shtGenkaShokyaku(col, 1).Value) = 0 Then
            Return InputMethodKbn.Meisai
        ElseIf CInt(shtGenkaShokyaku(col, 1).Value) = 1 Then
            Return InputMethodKbn.Total
        Else
            ' Any other value yields the enum's zero value.
            Dim def As New InputMethodKbn
            Return def
        End If
    End Function

    ''' <summary>
    ''' DBの値からシートに結果行を設定する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="targetIndex">読み込むDBインデックス</param>
    ''' <remarks></remarks>
    Private Sub SetResultRow(ByVal col As Integer, ByVal targetIndex As Integer)
        ' The flag stays raised while states and overwrite flags are applied. It is cleared at the
        ' end, so no Try/Finally protects it if a call in between throws.
        IsSettingData = True
        With B16x01MeisaiData.M_HtsB16x01Meisai(targetIndex)
            If InputMethodKbn.Meisai = GetInputMethodKbn(col) Then
                ' States must be assigned before the overwrite flags. SetOverWriteCell acts only
                ' on cells already in the linked-override state, and this call is what puts rows
                ' 9, 15, 24 and others into that state. Each following line copies one boolean
                ' flag from the DB record at targetIndex onto the matching row.
                SetColumnStateInputKbnMeisai(col)
                '連動上書き
                SetOverWriteCell(col, 9, .TokiShokyakuTsukiKbn)
                SetOverWriteCell(col, 15, .SashihikiShutokuGakuKbn)
                SetOverWriteCell(col, 24, .ChoboTotalKbn)
                SetOverWriteCell(col, 26, .KyuSashihikiShutokuKbn)
                SetOverWriteCell(col, 27, .KyuShokyakukisogakuKbn)
                SetOverWriteCell(col, 29, .KyuSanshutsuGaku1Kbn)
                SetOverWriteCell(col, 31, .KyuZokaGakuKbn)
                SetOverWriteCell(col, 32, .KyuNormalShokyakuLimitKbn)

                SetOverWriteCell(col, 33, .KyuSanshutsuGaku2Kbn)
                SetOverWriteCell(col, 34, .ShokyakukisogakuKbn)
                SetOverWriteCell(col, 37, .SanshutsuGakuKbn)
                SetOverWriteCell(col, 39, .ZokaGakuKbn)
                SetOverWriteCell(col, 40, .NormalShokyakuLimitKbn)
                SetOverWriteCell(col, 41, .TokiNormalShokyakuLimitKbn)
                SetOverWriteCell(col, 50, .TokiAllShokyakuLimitTotalKbn)
                SetOverWriteCell(col, 51, .TokiShokyakuGakuKbn)
                SetOverWriteCell(col, 63, .FusokuYokukiKurikoshiTokiGakuKbn)
            Else
                ' A total block only has its layout set; the record's override flags are not
                ' applied.
                SetColumnStateInputKbnTotal(col)
            End If
        End With
        ' Reset only after every state change, so handlers checking IsSettingData treat all of the
        ' above as programmatic.
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' DB値を全てセットするセルを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitResultCell()
        ' Stepping by MeisaiColumnCount visits the first column of every block, including a
        ' partial last block if MaxColumns is not a multiple of the block width.
        For col As Integer = 0 To shtGenkaShokyaku.MaxColumns - 1 Step MeisaiColumnCount
            ' Only these rows are flagged as result cells that receive DB values. SetResultCell
            ' skips cells already flagged, so calling this again is harmless.
            SetResultCell(col, 9)
            SetResultCell(col, 15)
            SetResultCell(col, 24)
            SetResultCell(col, 26)
            SetResultCell(col, 27)
            SetResultCell(col, 29)
            SetResultCell(col, 31)
            SetResultCell(col, 32)
            SetResultCell(col, 33)
            SetResultCell(col, 41)
            SetResultCell(col, 50)
            SetResultCell(col, 51)
            SetResultCell(col, 63)
        Next
    End Sub

    ''' <summary>
    ''' 指定されたCellのNumberEditorのFormatとDisplayFormatを更新する
    ''' </summary>
    ''' <param name="shtEx">対象シート</param>
    ''' <param name="pos">対象セル</param>
    ''' <param name="isReadOnly">更新するCellのReadOnly</param>
    ''' <remarks></remarks>
    Private Sub SetKingakuFormat(ByVal shtEx As JalnorexSheetEx, ByVal pos As Position, ByVal isReadOnly As Boolean)
        ' The cell's editor must be a NumberEditor for this cast to work. Both the edit format and
        ' the display format are converted with the same read-only rule.
        Dim format As NumberEditor = CType(shtEx(pos.Column, pos.Row).Editor, NumberEditor)
        format.Format = ConvertKingakuFormat(format.Format, isReadOnly)
        format.DisplayFormat = ConvertKingakuFormat(format.DisplayFormat, isReadOnly)
        ' The editor is assigned back to the cell so the changed formats take effect for that
        ' cell.
        shtEx(pos.Column, pos.Row).Editor = format
    End Sub

    ''' <summary>
    ''' 金額表示用書式に変換する
    ''' </summary>
    ''' <param name="format">対象フォーマット</param>
    ''' <param name="isRendoOnly">更新するCellのReadOnly</param>
    ''' <returns>変換後フォーマット</returns>
    ''' <remarks></remarks>
    Private Function ConvertKingakuFormat(ByVal format As NumberFormat, ByVal isRendoOnly As Boolean) As NumberFormat
        ' The Digit string is the digit-placeholder pattern whose last character is adjusted
        ' below.
        Dim sDigit As String = format.Digit

        ' Patterns with a decimal point after the first character are returned unchanged. A
        ' pattern starting with "." has index 0, fails this test, and has its last character
        ' replaced like an integer pattern.
        If 0 < sDigit.IndexOf("."c) Then
            Return format
        End If

        ' Only the last placeholder changes. For example, "###,###,##0" stays the same when
        ' read-only and becomes "###,###,###" when editable, so an editable zero is not forced to
        ' show a digit. An empty Digit string would make Substring throw.
        If isRendoOnly = True Then
            'ReadOnlyの場合は0形式
            sDigit = sDigit.Substring(0, sDigit.Length - 1) & "0"
        Else
            '更新できる場合は#形式
            sDigit = sDigit.Substring(0, sDigit.Length - 1) & "#"
        End If
        ' A new NumberFormat is built from the prefixes and suffixes of the old one. The last two
        ' arguments are passed as empty strings instead of being copied.
        format = New NumberFormat(sDigit, format.PositivePrefix, format.PositiveSuffix, format.NegativePrefix, format.NegativeSuffix, "", "")
        Return format
    End Function

#Region "シート取得・設定系"
    ''' <summary>
    ''' 結果行のセルに値を設定するためのフラグを設定する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <remarks></remarks>
    Private Sub SetResultCell(ByVal col As Integer, ByVal row As Integer)
        Dim pos As New Position(col, row)
        ' Checked first so an existing result-cell registration is left untouched.
        If shtGenkaShokyaku.Controller.IsResultCell(pos) = False Then
            shtGenkaShokyaku.Controller.SetResultCell(pos, True)
        End If
    End Sub

    ''' <summary>
    ''' 上書状態の場合はCellを読み取り専用設定にする
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <param name="isOverWrite">上書状態</param>
    ''' <remarks></remarks>
    Private Sub SetOverWriteCell(ByVal col As Integer, ByVal row As Integer, ByVal isOverWrite As Boolean)
        ' Cells in any other state are ignored, so the flag only affects linked-override cells.
        ' For those, the controller's write-only setting is switched to isOverWrite.
        If True = IsCellStateRendoUwagaki(col, row) Then
            shtGenkaShokyaku.Controller.SetCellWriteOnly(New Position(col, row), isOverWrite)
        End If
    End Sub

    ''' <summary>
    ''' 結果Cellのテキスト状態を設定する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <param name="status">テキスト状態</param>
    ''' <remarks></remarks>
    Private Sub SetResultTextState(ByVal col As Integer, ByVal row As Integer, ByVal status As TextState)
        Dim pos As New Position(col, row)
        ' The text state is applied through the shared helper first. The lines below then only
        ' adjust background and focusability.
        SetResultTextStateEX(shtGenkaShokyaku, pos, status)
        '無効の場合はキャレットの移動をさせない
        If status = TextState.Disabled Then
            ' Disabled cells get the sheet's disabled background and cannot be activated, so the
            ' caret skips them.
            shtGenkaShokyaku.Controller.SetCellBackColor(pos, shtGenkaShokyaku.DisabledBackColor)
            If shtGenkaShokyaku(col, row).CanActivate Then
                shtGenkaShokyaku(col, row).CanActivate = False
            End If
        ElseIf status <> TextState.Disabled Then
            ' Any other state restores activation, undoing an earlier Disabled. Checking first
            ' avoids rewriting an unchanged property.
            If Not shtGenkaShokyaku(col, row).CanActivate Then
                shtGenkaShokyaku(col, row).CanActivate = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cellのテキスト状態を取得する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <returns>テキスト状態</returns>
    ''' <remarks></remarks>
    Private Function GetResultTextState(ByVal col As Integer, ByVal row As Integer) As TextState
        Dim pos As New Position(col, row)
        ' Cells never registered by SetResultCell return Nothing instead of being queried through
        ' the helper.
        If shtGenkaShokyaku.Controller.IsResultCell(pos) = False Then
            Return Nothing
        End If

        Return GetResultTextStateEX(shtGenkaShokyaku, pos)
    End Function

    ''' <summary>
    ''' セルからデータベースの値を取得する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <remarks></remarks>
    Private Function GetSheetDBValue(ByVal col As Integer, ByVal row As Integer) As Object
        ' Reads through the controller, which keeps a DB value separate from the cell's displayed
        ' text.
        Return shtGenkaShokyaku.Controller.GetDBValue(New Position(col, row))
    End Function

    ''' <summary>
    ''' セルにデータベースの値を設定する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <param name="val">書き込みする値</param>
    ''' <remarks></remarks>
    Private Sub SetSheetDBValue(ByVal col As Integer, ByVal row As Integer, ByVal val As Object)
        ' Date values are written straight into the cell's Value, bypassing the controller.
        ' Nothing and every other type go through the controller's SetDBValue.
        If val IsNot Nothing AndAlso TypeOf (val) Is Date Then
            shtGenkaShokyaku(col, row).Value = val
        Else
            shtGenkaShokyaku.Controller.SetDBValue(New Position(col, row), val)
        End If
    End Sub

    ''' <summary>
    ''' セルにデータベースの値を設定する(合計用)
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <param name="val">書き込みする値</param>
    ''' <remarks></remarks>
    Private Sub SetTotalSheetDBValue(ByVal col As Integer, ByVal row As Integer, ByVal val As Object)
        ' Same routing as SetSheetDBValue, but against the totals sheet shtGenkaShokyakuGokei.
        If val IsNot Nothing AndAlso TypeOf (val) Is Date Then
            shtGenkaShokyakuGokei(col, row).Value = val
        Else
            shtGenkaShokyakuGokei.Controller.SetDBValue(New Position(col, row), val)
        End If
    End Sub

    ''' <summary>
    ''' セルの計算値を取得する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <param name="row">対象行</param>
    ''' <returns>計算値</returns>
    ''' <remarks></remarks>
    Private Function GetCalcValue(ByVal col As Integer, ByVal row As Integer) As Decimal
        ' Returns the controller's calculated Decimal for the cell, not its raw DB value.
        Return shtGenkaShokyaku.Controller.GetCalculateValue(New Position(col, row))
    End Function

    ''' <summary>
    ''' 列の状態を、入力区分が「明細」に切り替えた時に対応する
    ''' </summary>
    ''' <param name="col">対象列</param>
    ''' <remarks></remarks>
    Private Sub SetColumnStateInputKbnMeisai(ByVal col As Integer)
        'ここはExcelを参照すると良い
        SetCellState(col, 2, CellState.Syudo)
        ' Row 5 spans the first two columns of the block, and row 6 only the first.
        SetCellState(col, 5, CellState.Syudo)
        SetCellState(col + 1, 5, CellState.Syudo)
        '期間
        SetCellState(col, 6, CellState.Syudo)
        '期間　開始日
        SetCellState(col, 7, CellState.Syudo)
        ' Rows 7 and 8 use seven columns of the block, from col to col+6, so a block must be at
        ' least seven columns wide.
        SetCellState(col + 1, 7, CellState.Syudo)
        SetCellState(col + 2, 7, CellState.Syudo)
        SetCellState(col + 3, 7, CellState.Syudo)
        SetCellState(col + 4, 7, CellState.Syudo)
        SetCellState(col + 5, 7, CellState.Syudo)
        SetCellState(col + 6, 7, CellState.Syudo)
        '期間　終了日
        SetCellState(col, 8, CellState.Syudo)
        SetCellState(col + 1, 8, CellState.Syudo)
        SetCellState(col + 2, 8, CellState.Syudo)
        SetCellState(col + 3, 8, CellState.Syudo)
        SetCellState(col + 4, 8, CellState.Syudo)
        SetCellState(col + 5, 8, CellState.Syudo)
        SetCellState(col + 6, 8, CellState.Syudo)
        SetCellState(col, 9, CellState.RendoUwagaki)
        SetCellState(col, 15, CellState.RendoUwagaki)
        SetCellState(col, 16, CellState.Syudo)
        SetCellState(col, 17, CellState.Syudo)
        SetCellState(col, 18, CellState.Syudo)
        SetCellState(col, 20, CellState.RendoOnly)
        SetCellState(col, 21, CellState.Syudo)
        SetCellState(col, 22, CellState.Syudo)
        SetCellState(col, 23, CellState.Syudo)
        SetCellState(col, 24, CellState.RendoUwagaki)
        ' Draws a light gray bottom border under rows 7–8 for columns col+1 to col+6, separating
        ' the period entry cells.
        shtGenkaShokyaku.SetBorder(New Range(col + 1, 7, col + 5 + 1, 8), New BorderLine(Color.LightGray, BorderLineStyle.Solid), Borders.Bottom)

        ' The row-8 date decides which rule set applies. A missing date (DBNull) is treated like a
        ' date on or before the threshold.
        Dim from As Object = GetDateValue(col, 8)
        ' Up to 2007/3/31, rows 25–33 are editable or linked and rows 34–40 are grayed out. From
        ' 2007/4/1 the roles swap. For example, an end date of 2008/3/31 takes the second branch,
        ' making row 34 linked-override and row 25 gray.
        If (from Is DBNull.Value) OrElse (CDate(from) <= DateValue("2007/3/31")) Then
            SetCellState(col, 25, CellState.Syudo)
            SetCellState(col, 26, CellState.RendoUwagaki)
            SetCellState(col, 27, CellState.RendoUwagaki)
            SetCellState(col, 28, CellState.Syudo)
            SetCellState(col, 29, CellState.RendoUwagaki)
            SetCellState(col, 30, CellState.Syudo)
            SetCellState(col, 31, CellState.RendoUwagaki)
            SetCellState(col, 32, CellState.RendoUwagaki)
            SetCellState(col, 33, CellState.RendoUwagaki)
            SetCellState(col, 34, CellState.GrayOut)
            SetCellState(col, 35, CellState.GrayOut)
            SetCellState(col, 36, CellState.GrayOut)
            SetCellState(col, 37, CellState.GrayOut)
            SetCellState(col, 38, CellState.GrayOut)
            SetCellState(col, 39, CellState.GrayOut)
            SetCellState(col, 40, CellState.GrayOut)
        ElseIf CDate(from) >= DateValue("2007/4/1") Then
            SetCellState(col, 25, CellState.GrayOut)
            SetCellState(col, 26, CellState.GrayOut)
            SetCellState(col, 27, CellState.GrayOut)
            SetCellState(col, 28, CellState.GrayOut)
            SetCellState(col, 29, CellState.GrayOut)
            SetCellState(col, 30, CellState.GrayOut)
            SetCellState(col, 31, CellState.GrayOut)
            SetCellState(col, 32, CellState.GrayOut)
            SetCellState(col, 33, CellState.GrayOut)
            SetCellState(col, 34, CellState.RendoUwagaki)
            SetCellState(col, 35, CellState.Syudo)
            SetCellState(col, 36, CellState.Syudo)
            SetCellState(col, 37, CellState.RendoUwagaki)
            SetCellState(col, 38, CellState.Syudo)
            SetCellState(col, 39, CellState.RendoUwagaki)
            SetCellState(col, 40, CellState.RendoUwagaki)
        End If

        ' Row 44 is always grayed out in detail mode. Its stored DB value is still read below to
        ' decide the layout of rows 42–47 and 59–64.
        SetCellState(col, 44, CellState.GrayOut)

        SetCellState(col, 45, CellState.Syudo)
        SetCellState(col, 51, CellState.RendoUwagaki)
        SetCellState(col, 52, CellState.RendoOnly)
        SetCellState(col, 53, CellState.RendoOnly)
        SetCellState(col, 58, CellState.RendoOnly)


        ' When row 44's DB value converts to True, the row 42/43 group, rows 46–47 and rows 59–64
        ' are grayed out. Otherwise they become manual or linked, and the row-43 bottom border is
        ' drawn.
        If NullReplace.NBool(GetSheetDBValue(col, 44)) Then
            SetCellState(col, 42, CellState.GrayOut)
            SetCellState(col + 1, 42, CellState.GrayOut)
            SetCellState(col, 43, CellState.GrayOut)
            SetCellState(col + 1, 43, CellState.GrayOut)
            SetCellState(col + 2, 43, CellState.GrayOut)
            SetCellState(col + 4, 43, CellState.GrayOut)
            SetCellState(col + 6, 43, CellState.GrayOut)
            SetCellState(col, 46, CellState.GrayOut)
            SetCellState(col, 47, CellState.GrayOut)

            ' Row 47 is forced to 0 and given the read-only format, so the grayed cell shows 0
            ' rather than a blank.
            shtGenkaShokyaku(col, 47).Value = 0
            SetKingakuFormat(shtGenkaShokyaku, New Position(col, 47), True)

            SetCellState(col, 59, CellState.GrayOut)
            SetCellState(col, 60, CellState.GrayOut)
            SetCellState(col, 61, CellState.GrayOut)
            SetCellState(col, 62, CellState.GrayOut)
            SetCellState(col, 63, CellState.GrayOut)
            SetCellState(col, 64, CellState.GrayOut)

            Dim shtGenkaShokyaku_BorderRange = New Range(col, 43, col + 6, 43)
            shtGenkaShokyaku.SetBorder(shtGenkaShokyaku_BorderRange, New BorderLine(Color.Empty, BorderLineStyle.Empty), Borders.Bottom)
        Else
            SetCellState(col, 42, CellState.Syudo)
            ' Only the first column of row 42 becomes manual. The neighbouring cell just gets the
            ' disabled background, without a state change.
            shtGenkaShokyaku.Controller.SetCellBackColor(New Position(col + 1, 42), shtGenkaShokyaku.DisabledBackColor)
            SetCellState(col, 43, CellState.Syudo)
            SetCellState(col + 1, 43, CellState.Syudo)
            SetCellState(col + 2, 43, CellState.Syudo)
            SetCellState(col + 4, 43, CellState.Syudo)
            SetCellState(col + 6, 43, CellState.Syudo)
            SetCellState(col, 46, CellState.Syudo)
            SetCellState(col, 47, CellState.Syudo)

            SetKingakuFormat(shtGenkaShokyaku, New Position(col, 47), False)

            SetCellState(col, 59, CellState.RendoOnly)
            SetCellState(col, 60, CellState.Syudo)
            SetCellState(col, 61, CellState.RendoOnly)
            SetCellState(col, 62, CellState.RendoOnly)
            SetCellState(col, 63, CellState.RendoUwagaki)
            SetCellState(col, 64, CellState.Syudo)
            ' Row 43 uses columns col, +1, +2, +4 and +6. Its bottom border is drawn in light gray
            ' here and set to empty in the grayed-out branch.
            Dim shtGenkaShokyaku_BorderRange = New Range(col, 43, col + 6, 43)
            shtGenkaShokyaku.SetBorder(shtGenkaShokyaku_BorderRange, New BorderLine(Color.LightGray, BorderLineStyle.Solid), Borders.Bottom)
        End If

    End Sub

#End Region
#End Region
End Class

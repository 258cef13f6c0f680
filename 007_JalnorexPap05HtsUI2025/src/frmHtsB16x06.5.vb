' Partial form logic for a grid sheet, shtKintoShokyaku, in which each column is one entry and row
' 1 selects Meisai or Total input for that column. Most helpers read that mode cell through
' GetInputMethodKbn or the same test. They use it to decide which edited rows call for
' recalculation and how the row-10 limit cell is styled, using the matching record in
' ShinkokushoInputData. When a column is inserted or deleted, ReWriteColNumber renumbers the row-0
' headers and ReSetResultInsertRow or ReSetResultDeleteRow remaps each column to its record index
' before restyling it. Other helpers keep a cell's number format, scroll the panel to suit the
' current row, forward focus, find the largest MeisaiID and test whether any detail data was
' entered.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Service
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x06
    Inherits frmHtsTreePageBase

#Region "Constants -Private"

#End Region

#Region "Enum"

    ''' <summary>
    ''' Values stored in row 1 of each sheet column; an empty cell there is treated the same as
    ''' Meisai by the mode tests below.
    ''' </summary>
    Private Enum InputMethodKbn As Integer
        Meisai = 0
        Total = 1
    End Enum

    ''' <summary>
    ''' Sheet row index for each item of a column in Meisai mode; row 18 has no member, and rows 19
    ''' to 24 hold the Ichiji items.
    ''' </summary>
    Private Enum MeisaiRow As Integer
        rowInputMethodKbn = 1
        rowRoundKbn = 2
        rowShisanShurui = 3
        rowShishutsuGengo = 4
        rowShishutsuGaku = 5
        rowShokyakuTsuki = 6
        rowTokiTsuki = 7
        rowZenkiShokyakuGaku = 8
        rowZenkiShokyakuTuki = 9 'D
        rowTokiShokyakuLimit = 10 'D
        rowTokiShokyakuGaku = 11 'D
        rowShokyakuFusokuGaku = 12 '重複
        rowShokyakuChokaGaku = 13 '重複
        rowZenkiKurikoshiGakuSoto = 14
        rowZenkiKurikoshiGaku = 15
        rowTokiKurikoshiGaku = 16 'D
        rowYokukiKurikoshiGaku = 17
        rowIchijiShisanShurui = 19
        rowIchijiShishutsuGaku = 20
        rowIchijiZenkiShokyakuGakuSoto = 21
        rowIchijiZenkiShokyakuGaku = 22
        rowIchijiTokiShokyakuGaku = 23
        rowIchijiKimatsuChoboGaku = 24
    End Enum

    ''' <summary>
    ''' Row indices used in Total mode; they share numbers with MeisaiRow (both use 10 for the limit
    ''' row), so one physical row is named differently depending on the column's mode.
    ''' </summary>
    Private Enum TotalRow As Integer
        rowKintoShishutsuTotal = 5
        rowKintoTokiShokyakuLimitTotal = 10
        rowKintoTokiShokyakuTotal = 11
        rowKintoShokyakuFusokuTotal = 12
        rowKintoShokyakuChokaTotal = 13
        rowKintoZenkiKurikoshiTotal = 15
        rowKintoZenkiKurikoshiTotalSoto = 14
        rowKintoTokiKurikoshiTotal = 16
        rowKintoYokukiKurikoshiTotal = 17
        rowIchijiShishutsuTotal = 20
        rowIchijiZenkiShokyakuTotalSoto = 21
        rowIchijiZenkiShokyakuTotal = 22
        rowIchijiTokiShokyakuTotal = 23
        rowIchijiKimatsuChoboTotal = 24
    End Enum
#End Region

#Region "ShtEx送り時の桁数"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     Screen.Zoomによる桁数変動を抑制 </summary>
    ''' <param name="shtEx">             (ユーザーコントロール: IN)</param>
    ''' <param name="col">               (インプット: IN)</param>
    ''' <param name="row">               (インプット: IN)</param>
    ''' <param name="digit">              (インプット: IN)</param>
    ''' <remarks></remarks>
    ''' <history>
    '''     (2013/02/15)最新表示形式 取得変更</history>
    ''' -----------------------------------------------------------------------------
    Private Sub SetDisplayFormat(ByVal shtEx As JalnorexSheetEx, ByVal col As Integer, ByVal row As Integer, ByVal digit As String)
        ' Only number cells have a display format to rebuild; any other editor leaves the cell as
        ' it is.
        If Not TypeOf shtEx.Item(col, row).Editor Is NumberEditor Then
            Exit Sub
        End If
        Dim editor As NumberEditor = CType(shtEx.Item(col, row).Editor, NumberEditor)
        Dim PositivePrefix As String = editor.DisplayFormat.PositivePrefix
        Dim PositiveSuffix As String = editor.DisplayFormat.PositiveSuffix
        Dim NegativePrefix As String = editor.DisplayFormat.NegativePrefix
        Dim NegativeSuffix As String = editor.DisplayFormat.NegativeSuffix
        Dim Zero As String = editor.DisplayFormat.Zero
        Dim Null As String = editor.DisplayFormat.Null
        ' Only the digit pattern changes; the prefixes, suffixes and the zero and null texts are
        ' copied from the old format so the cell looks the same apart from its digits.
        editor.DisplayFormat = New NumberFormat(digit, PositivePrefix, PositiveSuffix, NegativePrefix, NegativeSuffix, Zero, Null)
        ' The edited editor is written back to the cell so the cell holds the rebuilt format.
        shtEx.Item(col, row).Editor = editor
    End Sub
#End Region

#Region "IsCalcCallNeed"
    ''' <summary>
    ''' Tells whether an edit at (col, row) should trigger recalculation, using a row list that
    ''' depends on the column's mode in row 1.
    ''' </summary>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean
        ' An empty mode cell counts as Meisai here, as it does in GetInputMethodKbn.
        If shtKintoShokyaku.Item(col, 1).Text.Length = 0 OrElse CType(shtKintoShokyaku.Item(col, 1).Value, Integer) = CType(frmHtsB16x06.InputMethodKbn.Meisai, Integer) Then
            ' Meisai mode covers rows 4 to 11, 14 to 16 and 20 to 23. Rows 12, 13, 17 and 24, and
            ' the selector rows 1 to 3 and 19, return False. For example, row 4 is True here.
            If row = CType(frmHtsB16x06.MeisaiRow.rowShishutsuGengo, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowShishutsuGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowShokyakuTsuki, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowTokiTsuki, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowZenkiShokyakuGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowZenkiShokyakuTuki, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowTokiShokyakuLimit, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowTokiShokyakuGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowZenkiKurikoshiGakuSoto, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowZenkiKurikoshiGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowTokiKurikoshiGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowIchijiShishutsuGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowIchijiZenkiShokyakuGakuSoto, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowIchijiZenkiShokyakuGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowIchijiTokiShokyakuGaku, Integer) Then
                Return True
            Else
                Return False
            End If
        Else
            ' Total mode drops row 4 but adds rows 12 and 13. So an edit in row 12 returns True
            ' for a Total column and False for a Meisai column, while row 4 behaves the other way
            ' round.
            If row = CType(frmHtsB16x06.TotalRow.rowKintoShishutsuTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowZenkiShokyakuGaku, Integer) _
                OrElse row = CType(frmHtsB16x06.MeisaiRow.rowZenkiShokyakuTuki, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoTokiShokyakuLimitTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoTokiShokyakuTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoShokyakuFusokuTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoShokyakuChokaTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoZenkiKurikoshiTotalSoto, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoZenkiKurikoshiTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowKintoTokiKurikoshiTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowIchijiShishutsuTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowIchijiZenkiShokyakuTotalSoto, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowIchijiZenkiShokyakuTotal, Integer) _
                OrElse row = CType(frmHtsB16x06.TotalRow.rowIchijiTokiShokyakuTotal, Integer) Then '本票46の対応 20170215

                Return True
            End If
            Return False
        End If
    End Function
#End Region

#Region "結果Cell用関数"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     セルの状態を変更する共通処理 </summary>
    ''' <param name="shtEx">      (ユーザーコントロール: IN)</param>
    ''' <param name="pos">     (座標: IN)</param>
    ''' <param name="txtstate">     (TextState: IN)</param>
    ''' <remarks></remarks>
    ''' <history>
    '''     (2013/04/22)新様式対応　金種書き分け追加
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub SetResultTextState(ByVal shtEx As JalnorexSheetEx, ByVal pos As Position, ByVal txtstate As UIUtil.TextState)
        ' Input and ReadOnly both unlock the cell, so only the colors and CanActivate separate
        ' them; KeyValue and Plain change nothing in this method.
        Select Case txtstate
            Case UIUtil.TextState.Input
                shtEx.Controller.SetCellBackColor(pos, shtEx.BackColor)
                shtEx.Controller.SetCellForeColor(pos, shtEx.ForeColor)
                ' Protection is switched off around the Lock change and switched back on straight
                ' after, so the sheet is left protected in either branch.
                shtEx.Protect = False
                shtEx.Item(pos.Column, pos.Row).Lock = False
                shtEx.Protect = True
                shtEx.Item(pos.Column, pos.Row).CanActivate = True
            Case UIUtil.TextState.KeyValue
            Case UIUtil.TextState.Plain 'JalnorexSheetEx.CheckStateとも連動
            Case UIUtil.TextState.ReadOnly
                ' Disabled colors plus CanActivate = False keep the cursor from landing on the
                ' cell, though the cell itself is not locked.
                shtEx.Controller.SetCellBackColor(pos, shtEx.DisabledBackColor)
                shtEx.Controller.SetCellForeColor(pos, shtEx.DisabledForeColor)
                shtEx.Protect = False
                shtEx.Item(pos.Column, pos.Row).Lock = False
                shtEx.Protect = True
                shtEx.Item(pos.Column, pos.Row).CanActivate = False
        End Select
    End Sub

    ''' <summary>
    ''' Maps three flags to one text state with a fixed priority: read-only wins over manual, manual
    ''' wins over setKbn, and with none set the cell goes Plain.
    ''' </summary>
    Public Sub SetResultStateKbn(ByVal shtEx As JalnorexSheetEx, ByVal pos As Position, ByVal setKbn As Boolean,
                                                      ByVal setManual As Boolean, ByVal setReadOnly As Boolean)
        If setReadOnly Then
            '本票46の対応 20170209
            SetResultTextState(shtEx, pos, UIUtil.TextState.ReadOnly)
        Else
            If setManual Then
                SetResultTextState(shtEx, pos, UIUtil.TextState.Input)
            Else
                If setKbn Then
                    SetResultTextState(shtEx, pos, UIUtil.TextState.KeyValue)
                Else
                    SetResultTextState(shtEx, pos, UIUtil.TextState.Plain)
                End If
            End If
        End If
    End Sub
#End Region

#Region "GetInputMethodKbn"
    ''' <summary>
    ''' An empty mode cell returns Meisai. A value that is neither 0 nor 1 reaches Return Nothing,
    ''' which for this Integer enum is 0, so callers also see Meisai.
    ''' </summary>
    Private Function GetInputMethodKbn(ByVal col As Integer) As InputMethodKbn
        If shtKintoShokyaku.Item(col, 1).Text.Length = 0 OrElse CType(shtKintoShokyaku.Item(col, 1).Value, Integer) = CType(InputMethodKbn.Meisai, Integer) Then
            Return (InputMethodKbn.Meisai)    'From 2015年度の改正　COMBOを詳細仕様に合わせ　20150304
        ElseIf CType(shtKintoShokyaku.Item(col, 1).Value, Integer) = CType(InputMethodKbn.Total, Integer) Then
            Return (InputMethodKbn.Total) 'From 2015年度の改正　COMBOを詳細仕様に合わせ　20150304
        End If
        Return Nothing
    End Function

#End Region

#Region "見出し項目のcolを書き替える"
    ''' <summary>
    ''' Renumbers the row-0 headers from col to the last column as a 1-based column number, so
    ''' starting at col 3 gives headers 4, 5 and onward.
    ''' </summary>
    Private Sub ReWriteColNumber(ByVal col As Integer)
        ' Drawing is paused while the headers change, and it is switched back on afterwards only
        ' if it was on when the method started.
        Dim redraw As Boolean = shtKintoShokyaku.Redraw
        If redraw = True Then
            shtKintoShokyaku.Redraw = False
        End If

        For i As Integer = col To shtKintoShokyaku.MaxColumns - 1
            shtKintoShokyaku.Item(i, 0).Value = i + 1
        Next i

        If redraw <> shtKintoShokyaku.Redraw Then
            shtKintoShokyaku.Redraw = True
        End If
    End Sub
#End Region

#Region "ReSetResultInsertRow"
    ''' <summary>
    ''' After a column is inserted, each column is restyled with the record index it now stands for.
    ''' The new column gets -1, meaning no record. Columns to its right take i - 1, so with an
    ''' insert at 2, column 5 looks up record 4.
    ''' </summary>
    Private Sub ReSetResultInsertRow(ByVal insertcol As Integer)
        For i As Integer = 0 To shtKintoShokyaku.MaxColumns - 1
            Dim bk As Integer = i
            If insertcol = i Then
                SetResultRow(i, -1)
            ElseIf insertcol < i Then
                SetResultRow(i, bk - 1)
            Else
                SetResultRow(i, bk)
            End If
        Next i
    End Sub
#End Region

#Region "ReSetResultDeleteRow"
    ''' <summary>
    ''' After a delete, every column from deletecol onward looks up record i + 1, so with a delete
    ''' at 2, column 2 reads record 3 and column 5 reads record 6; earlier columns keep index i.
    ''' </summary>
    Private Sub ReSetResultDeleteRow(ByVal deletecol As Integer)
        For i As Integer = 0 To shtKintoShokyaku.MaxColumns - 1
            Dim bk As Integer = i
            If deletecol = i Then
                SetResultRow(i, bk + 1)
            ElseIf deletecol < i Then
                SetResultRow(i, bk + 1)
            Else
                SetResultRow(i, bk)
            End If
        Next i
    End Sub
#End Region

#Region "SetResultRow"
    ''' <summary>
    ''' Sets the text state of the row-10 limit cell for one column. A Total column makes it an
    ''' input cell. A Meisai column uses TokiShokyakuLimitKbn from the record at meisaiid.
    ''' </summary>
    Private Sub SetResultRow(ByVal col As Integer, ByVal meisaiid As Integer)
        If GetInputMethodKbn(col) = frmHtsB16x06.InputMethodKbn.Meisai Then
            ' The range test runs before the indexer through AndAlso. For a negative id, or one at
            ' or past Count, the record is never read and the cell becomes KeyValue. With Count =
            ' 3, id 2 is read but id 3 is not.
            If -1 < meisaiid AndAlso meisaiid + 1 <= ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count AndAlso ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(meisaiid).TokiShokyakuLimitKbn Then
                UIUtil.SetResultTextStateEX(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, CType(TotalRow.rowKintoTokiShokyakuLimitTotal, Integer)), UIUtil.TextState.Plain) '本票46の対応 20170209
            Else
                UIUtil.SetResultTextStateEX(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, CType(TotalRow.rowKintoTokiShokyakuLimitTotal, Integer)), UIUtil.TextState.KeyValue)
            End If
        Else
            UIUtil.SetResultTextStateEX(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, CType(TotalRow.rowKintoTokiShokyakuLimitTotal, Integer)), UIUtil.TextState.Input)
        End If
    End Sub
#End Region


#Region "スクロール位置決定"
    ''' <summary>
    ''' Picks a vertical offset for the panel from the current sheet row: rows 11 to 17 use
    ''' ScrollMidValue, rows from 18 use ScrollMaxValue, and all rows up to 10 scroll to the top.
    ''' </summary>
    Private Sub SetScroll(ByVal currentRow As Integer)
        ' Point is a structure, so pt is a copy and only the assignment at the end moves the
        ' panel; X is carried over as read.
        Dim pt As System.Drawing.Point = pnlKurikoshiShokyaku.AutoScrollPosition

        If 10 < currentRow AndAlso currentRow < 18 Then
            pt.Y = ScrollMidValue
        ElseIf 17 < currentRow Then
            pt.Y = ScrollMaxValue
        Else
            pt.Y = 0
        End If

        pnlKurikoshiShokyaku.AutoScrollPosition = pt
    End Sub
#End Region

#Region "EnterイベントからSheetのfocusSet"
    ''' <summary>
    ''' Entering the totals sheet hands focus straight to the detail sheet, and any exception
    ''' becomes an error message box instead of escaping the event.
    ''' </summary>
    Private Sub shtKintoShokyakuGokei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyakuGokei.Enter
        Try
            shtKintoShokyaku.Focus()
        Catch ex As Exception
            Dim errorMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "結果codeにて、MAXの値を取得する 20170109 マルチバイト問題"
    ''' <summary>
    ''' Returns the largest MeisaiID in the table, or -1 when the table has no rows or the first row
    ''' of the sorted view has no MeisaiID.
    ''' </summary>
    Private Function getMaxMeisaiID(ByVal table As DataTable) As Integer
        Dim result As Integer
        If table.Rows.Count <= 0 Then
            Return -1
        End If
        ' The sort is done on a DataView, so the table's own row order is not changed.
        Dim table2 As New DataView(table)
        table2.Sort = "MeisaiID DESC"

        If IsDBNull(table2.Item(0).Item("MeisaiID")) Then
            Return -1
        End If

        result = CType(table2.Item(0).Item("MeisaiID"), Integer)

        Return result
    End Function
#End Region

#Region "CheckData 20170425 制限額を超える医科入院入院外Dは修正が可能なので条件から除外"

    ''' <summary>
    ''' Returns True only when no Kinto or Ichiji record holds any entered value, and returns False
    ''' as soon as one is found; with both collections empty the result is True.
    ''' </summary>
    Private Function CheckData(ByVal data As HtsShinkokushoInputData) As Boolean
        For n As Integer = 0 To data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count - 1
            ' InputMethodKbn, ShishutsuGengo and TokiShokyakuLimitKbn count as entered whenever
            ' they are non-null, even if they hold 0.
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).IsInputMethodKbnNull = False Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            ' Text fields count only when they are both non-null and not an empty string.
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).IsRoundKbnNull = False AndAlso data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).RoundKbn.Equals("") = False Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).IsShisanShuruiNull = False AndAlso data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ShisanShurui.Equals("") = False Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).IsShishutsuGengoNull = False Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            ' Amounts and month counts are tested through NDec and NInt against 0, so a stored 0
            ' counts the same as nothing entered.
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ShishutsuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NInt(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ShokyakuTsuki) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NInt(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).TokiTsuki) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).TokiShokyakuLimit) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).IsTokiShokyakuLimitKbnNull = False Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).TokiShokyakuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ShokyakuFusokuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ShokyakuChokaGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ZenkiKurikoshiGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ZenkiKurikoshiGakuSoto) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).TokiKurikoshiGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).YokukiKurikoshiGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ZenkiShokyakuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NInt(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(n).ZenkiShokyakuTuki) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
        Next

        'INSERT START 2019/03/13
        For l As Integer = 0 To data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Count - 1
            ' Ichiji records are checked on fewer fields: there is no mode, rounding or year field
            ' among them, and only ShisanShurui is a text test.
            If data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).IsShisanShuruiNull = False AndAlso data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).ShisanShurui.Equals("") = False Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).ShishutsuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).ZenkiShokyakuGakuSoto) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).ZenkiShokyakuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).TokiShokyakuGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
            If NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(l).KimatsuChoboGaku) <> 0 Then
                '入力された項目がある場合は入力されているとみなす
                Return False
            End If
        Next
        'INSERT END 2019/03/13
        Return True
    End Function

#End Region

End Class

' Runs a dialog where the user picks which verified Excel sheets to import, then imports and saves
' them. On load, it reads the sheet verification table from ExcelImportResultData into the
' ElTabelle grid shtList. Sheets that failed verification are shown in red with their checkbox
' disabled. The Start button (or F10) copies each row's check state back into the table's
' "Selected" column, then asks for confirmation. It then runs the file import, recalculation and
' save, and either lists the failed sheets or closes with OK. The grid rows and the data table
' rows share indexes, so ShowData must fill the grid before ImportExcel reads it back.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.FwkConst
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' Excel取込 内訳選択フォーム
''' </summary>
Public Class frmHtsExcelImportUchiwakeSelect

#Region " メンバー定数定義 "

    ''' <summary>
    ''' リスト列インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ListColumnIndex
        ''' <summary>
        ''' Values follow the grid's column order, so the enum members can be used directly as
        ''' column indexes (SheetName is 0, SelectCheck is 2, YoshikiVersion is 4).
        ''' </summary>
        SheetName = 0
        MeisaiName
        SelectCheck
        BeppyoID
        YoshikiVersion
    End Enum

#End Region

#Region " メンバー変数定義 "

    ''' <summary>
    ''' LoadError判定
    ''' </summary>
    Private m_isLoadError As Boolean = False

#End Region

#Region " プロパティ定義 "

    ''' <summary>
    ''' Must be assigned before the form loads. ShowData reads SheetNameVerifyResultData from it,
    ''' ImportExcel writes "Selected" into that table, and the save and error steps use
    ''' ShinkokushoInputData and ImportErrorData.
    ''' </summary>
    Private _ExcelImportResultData As HtsExcelImportResultData
    ''' <summary>
    ''' チェック結果データ（チェックデータ/検証描画データ）
    ''' </summary>
    Public Property ExcelImportResultData() As HtsExcelImportResultData
        Get
            Return _ExcelImportResultData
        End Get
        Set(ByVal Value As HtsExcelImportResultData)
            _ExcelImportResultData = Value
        End Set
    End Property

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " イベントハンドラ "

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '初期表示処理
            If Me.DesignMode Then Return
            ' InitializeForm runs before ShowData so the grid's cell controller is set up before
            ' rows are added and filled. Any exception here, such as an unassigned
            ' ExcelImportResultData, falls to the catch below.
            InitializeForm()
            ' データ表示
            ShowData()
            '開始ボタンをアクティブにする
            Me.ActiveControl = btnStart
        Catch ex As Exception
            ' The flag set here makes MyFormClosing skip its DialogResult remapping when the form
            ' closes because loading failed.
            m_isLoadError = True
            ShowExceptionMessage("Load 時に例外が発生しました。", ex)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロージング処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            'Loadエラーの場合は以降の処理はしない
            If m_isLoadError Then
                Return
            End If
            ' When the user closes the window while DialogResult is still Cancel, the result is
            ' turned into OK.
            If e.CloseReason = CloseReason.UserClosing AndAlso Me.DialogResult = DialogResult.Cancel Then
                Me.DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            ShowExceptionMessage("FormClosing 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F2キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF2KeyDown() Handles Me.F2KeyDown
        Try
            ' Setting DialogResult to Cancel is what ends the modal dialog.
            Me.CloseBackParent()
        Catch ex As Exception
            ShowExceptionMessage("ファンクション押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF10KeyDown() Handles Me.F10KeyDown
        Try
            '画面を抜ける場合は、先に入力値の設定を行う必要がある
            btnStart.Select()
            '開始ボタンイベントの実行
            btnStart.PerformClick()
        Catch ex As Exception
            ShowExceptionMessage("ファンクション押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シフト+F12キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF12KeyDown() Handles Me.F12KeyDown
        Try
            ' Setting DialogResult to OK ends the dialog the same way a successful import does.
            Me.CloseWithParent()
        Catch ex As Exception
            ShowExceptionMessage("ファンクション押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 全チェックボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllSelect.Click
        Try
            ' Only enabled checkboxes change, so sheets that failed verification stay unchecked.
            Me.SetAllRowCheckedValue(True)
        Catch ex As Exception
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 全クリアボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllClear.Click
        Try
            Me.SetAllRowCheckedValue(False)
        Catch ex As Exception
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 開始ボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Try
            Me.ImportExcel()
        Catch ex As Exception
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 開始ボタンキー押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnStart_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnStart.KeyDown
        Try
            ' Shift+Enter on the Start button moves focus back to the last selectable grid row,
            ' like Shift+Tab, and is marked handled so the button is not clicked.
            If e.KeyData = (Keys.Shift Or Keys.Enter) Then
                Me.SetListActivePositionLast()
                e.Handled = True
            End If
        Catch ex As Exception
            ShowExceptionMessage("ボタン KeyDown 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シート入力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtList.CellNotify
        Try
            ' When a cell finishes editing, an edit is started again so that the grid stays in
            ' edit mode.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.EndEdit Then
                shtList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StartEdit)
            End If
        Catch ex As Exception
            ShowExceptionMessage("シート入力時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " オーバーライドメソッド "

    ''' <summary>
    ''' TABキー移動 
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Focus redirection only happens when the grid has rows; otherwise normal dialog key
        ' handling applies.
        If Me.shtList.MaxRows > 0 Then
            If Me.ActiveControl Is btnStart Then
                ' Shift+Tab from Start jumps into the grid at the last enabled checkbox, and
                ' returning True consumes the key.
                If keyData = (Keys.Shift Or Keys.Tab) Then
                    Me.SetListActivePositionLast()
                    Return True
                End If
            ElseIf Me.ActiveControl Is btnAllClear Then
                ' Tab from the Clear All button enters the grid at the first enabled checkbox
                ' instead of the next control in tab order.
                If keyData = Keys.Tab Then
                    Me.SetListActivePositionTop()
                    Return True
                End If
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

#End Region

#Region " メソッド定義 "

    ''' <summary>
    ''' 画面の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeForm()
        '行高さを列ヘッダーの高さに設定する
        Me.shtList.Rows.SetAllRowsHeight(Me.shtList.Rows(0).Height)
        ' エレタブ用処理※配置時
        'TABキー移動
        Me.shtList.Controller.IsFocusMoveOnEnter() = True
        'セル移動
        Me.shtList.Controller.IsCellMoveOnTab() = True
        'TABキー移動
        Me.shtList.Controller.IsMoveOnTab() = True
        'エレタブ用コントロール※初期表示処理で実行
        Me.shtList.Controller.InitCell()

        ' The error count starts at zero and ShowData overwrites it once the rows are known.
        lblErrorSheetCount.Text = "0件"

    End Sub

    ''' <summary>
    ''' リストの行数設定
    ''' </summary>
    ''' <param name="rowCount"></param>
    ''' <remarks></remarks>
    Private Sub SetListRowCount(ByVal rowCount As Integer)
        ' Redraw is turned off during the resize and always restored in Finally, even if a copy
        ' fails.
        Try
            Me.shtList.Redraw = False
            Me.shtList.MaxRows = rowCount
            Me.shtList.Controller.InitCell()
            ' Copying is only needed when there are at least two rows. Row 0 already has the
            ' controller's cell setup, and each later row gets copies of it.
            If 1 <= Me.shtList.MaxRows - 1 Then
                Dim srcRow As Integer = Me.shtList.Rows(0).Height
                ' The source range covers row 0 from column 1 to the last column, copying values
                ' and plugins. Column 0 (SheetName) is not copied because ShowData writes it for
                ' every row.
                Dim srcRng As New GrapeCity.Win.ElTabelle.Range(1, 0, Me.shtList.Columns.Count - 1, 0, GrapeCity.Win.ElTabelle.RangeStyle.Values Or GrapeCity.Win.ElTabelle.RangeStyle.Plugins)
                ' For example, with rowCount 3, row 0's cells are copied to rows 1 and 2, and each
                ' is given row 0's height.
                For i As Integer = 1 To rowCount - 1
                    Me.shtList.Copy(srcRng, New GrapeCity.Win.ElTabelle.Position(1, i))
                    Me.shtList.Rows(i).Height = srcRow
                Next
                Me.shtList.Rows.SetAllRowsHeight(Me.shtList.Rows(0).Height)

            End If
        Finally
            Me.shtList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' シートチェックボックス一括設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetAllRowCheckedValue(ByVal isChecked As Boolean)
        Try
            Me.shtList.Redraw = False
            For row As Integer = 0 To Me.shtList.MaxRows - 1
                ' A disabled checkbox marks a sheet that failed verification in ShowData.
                If Me.shtList(ListColumnIndex.SelectCheck, row).Enabled Then
                    Me.shtList(ListColumnIndex.SelectCheck, row).Value = isChecked
                End If
            Next
        Finally
            Me.shtList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' シート内のチェックリストの操作可能な先頭行にフォーカスを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetListActivePositionTop()
        ' If no enabled row exists, the For loop leaves row equal to MaxRows, which the check
        ' below treats as not found.
        Dim row As Integer = 0
        For row = 0 To Me.shtList.MaxRows - 1
            If Me.shtList(ListColumnIndex.SelectCheck, row).Enabled Then
                Exit For
            End If
        Next
        ' Focus lands on the SelectCheck column of the row that was found, if any.
        If row < Me.shtList.MaxRows Then
            Me.shtList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ListColumnIndex.SelectCheck, row)
            Me.shtList.Select()
        End If
    End Sub

    ''' <summary>
    ''' シート内のチェックリストの操作可能な最終行にフォーカスを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetListActivePositionLast()
        ' If no enabled row exists, the loop leaves row at -1, so focus is not moved.
        Dim row As Integer = 0
        For row = Me.shtList.MaxRows - 1 To 0 Step -1
            If Me.shtList(ListColumnIndex.SelectCheck, row).Enabled Then
                Exit For
            End If
        Next
        If row >= 0 Then
            Me.shtList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ListColumnIndex.SelectCheck, row)
            Me.shtList.Select()
        End If
    End Sub

    ''' <summary>
    ''' データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowData()
        ' Grid row i is filled from table row i, and ImportExcel later relies on that one-to-one
        ' index match.
        Dim dt As DataTable = Me.ExcelImportResultData.SheetNameVerifyResultData
        Dim rowCount As Integer = dt.Rows.Count
        Dim ngRow As Integer = 0
        Me.SetListRowCount(rowCount)
        Try
            Me.shtList.Redraw = False
            For i As Integer = 0 To rowCount - 1
                Dim row As DataRow = dt(i)
                Me.shtList(ListColumnIndex.SheetName, i).Value = NStr(row("SheetName"))
                Me.shtList(ListColumnIndex.MeisaiName, i).Value = NStr(row("BeppyoName"))
                ' Only rows that passed verification are pre-checked and store BeppyoID and
                ' YoshikiVersion in their hidden columns. Failed rows leave those cells unset.
                If NBool(row("VerificationResult")) Then
                    Me.shtList(ListColumnIndex.SelectCheck, i).Value = True
                    Me.shtList(ListColumnIndex.BeppyoID, i).Value = NInt(row("BeppyoID"))
                    Me.shtList(ListColumnIndex.YoshikiVersion, i).Value = NStr(row("YoshikiVersion"))
                Else
                    Me.shtList.Controller.SetCellForeColor(New GrapeCity.Win.ElTabelle.Position(ListColumnIndex.SheetName, i), Color.Red)
                    Me.shtList.Controller.SetCellForeColor(New GrapeCity.Win.ElTabelle.Position(ListColumnIndex.MeisaiName, i), Color.Red)
                    With Me.shtList(ListColumnIndex.SelectCheck, i)
                        .Value = False
                        .Enabled = False
                    End With
                    ' For example, with 5 sheets of which 2 failed, ngRow ends at 2 and the label
                    ' shows "2件". A count of 1234 would display as "1,234件".
                    ngRow += 1
                End If
            Next
            ' Initial focus goes to the first sheet that can be selected, before the Load handler
            ' moves focus to Start.
            Me.SetListActivePositionTop()
        Finally
            Me.shtList.Redraw = True
        End Try
        dt = Nothing
        '取込エラー件数を表示
        lblErrorSheetCount.Text = ngRow.ToString("#,0") + "件"

    End Sub

    ''' <summary>
    ''' 計算、データ保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The progress dialog is shown modelessly while the calculation and the save run on the UI
        ' thread.
        Using dialog As New JalnorexProgressDialog
            '進捗状況画面制御
            dialog.Title = "処理中"
            dialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            dialog.UseWaitMessage = True
            dialog.Show(Me)
            ' Recalculation runs before saving, so the saved ShinkokushoInputData includes the
            ' calculated values.
            CalcHtsAllCheck()

            'データ保存
            Dim gw As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsExcelIOBusinessLogicGW()
            gw.SetImportData(Me.UserContext, Me.ExcelImportResultData.ShinkokushoInputData)

            dialog.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcHtsAllCheck()

        Dim ds As DataSet

        ' Both calculation steps convert the input data to a DataSet, calculate, and write the
        ' results back. The second step converts again, so it sees the values written by the
        ' first, and the order of the two steps matters.
        ds = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsAllCalcLogicGW().CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ExcelImportResultData.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ExcelImportResultData.ShinkokushoInputData)

        ds = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsTekiyogakumeisaiCalcLogicGW().CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ExcelImportResultData.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ExcelImportResultData.ShinkokushoInputData)
    End Sub

    ''' <summary>
    ''' Excelファイル取込
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ImportExcel()
        ' This stays False unless at least one row is checked, which blocks the import.
        Dim existData As Boolean = False

        '値をコミットする
        Me.shtList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StartEdit)
        For i As Integer = 0 To Me.shtList.MaxRows - 1
            Dim checked As Boolean = NBool(Me.shtList(ListColumnIndex.SelectCheck, i).Value)
            If checked Then
                existData = True
            End If
            ' Every row's check state is written to the verification table by index, including
            ' unchecked and disabled rows, so the import step can see exactly which sheets were
            ' chosen.
            Me.ExcelImportResultData.SheetNameVerifyResultData(i)("Selected") = checked
        Next

        ' Nothing happens to the data if no sheet is selected or the user does not answer Yes.
        If Not existData Then
            UIUtil.ShowMessage(Me.UserContext, "Hts_Err_NotSelectData")
            Return
        ElseIf UIUtil.ShowMessage(Me.UserContext, "Hts_Msg_StartImport") <> Windows.Forms.DialogResult.Yes Then
            Return
        End If

        '取込処理実行
        HtsExcelExportImportUtil.ReadImportFile(Me.UserContext, Me.ExcelImportResultData, Me)

        'データ保存処理
        SetData()

        '取込エラーがある場合はエラーリストデータ
        Dim msgData As DataTable = Me.ExcelImportResultData.ImportErrorData
        ' If errors exist, the form stays open after listing them. Only an error-free import shows
        ' the completion message and closes with OK.
        If 0 < msgData.Rows.Count Then
            Me.ShowImportErrorMessage(msgData)
        Else
            UIUtil.ShowMessage(Me.UserContext, "ID_Msg_ShoriEnd")
            Me.CloseWithParent()
        End If
    End Sub

    ''' <summary>
    ''' インポートエラー内容メッセージ表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowImportErrorMessage(ByVal errorData As DataTable)

        Dim html As New System.Text.StringBuilder(500)
        ' Sheet names are ordered by SheetIndex and duplicates are removed, so a sheet with
        ' several errors is listed once.
        Dim errorDataList As List(Of String) = (From row As DataRow In errorData Order By NInt(row("SheetIndex")) Select NStr(row("SheetName"))).Distinct.ToList
        errorDataList.ForEach(Sub(sheetName) html.AppendFormat("・{0}<br>", sheetName))

        Dim errorSheet As String = html.ToString
        ' The trailing "<br>" is removed. For error rows (3,"B"), (1,"A"), (3,"B") the text
        ' becomes "・A<br>・B". This is only reached with at least one error row, so the string is
        ' never shorter than "<br>".
        errorSheet = errorSheet.Substring(0, errorSheet.Length - "<br>".Length)

        'インポートエラーメッセージ表示
        If UIUtil.ShowMessage2(Me.UserContext, "Hts_Msg_ImportErrorSheets", _
                                            "SHEETLIST", errorSheet) = MessageDialogResult2.Printing Then
            'エラー内容プレビュー
            Me.PreviewReport(errorData)
        End If

        ' If the user chooses the printing option in the message dialog, the error rows are
        ' previewed as a report.
        errorData = Nothing
    End Sub

    Private Sub PreviewReport(ByVal previewData As DataTable)
        Dim _reportController As New ReportController(Me)

        Dim _outputController As OutputInfoCollection = New OutputInfoCollection()
        Dim reportData As DataSet = New DataSet
        ' A copy of the table is added, because a DataTable can belong to only one DataSet.
        reportData.Tables.Add(previewData.Copy())

        ' The error list is registered as a single data report under the "HtsImportErrListEdit"
        ' layout before the shared report engine opens it in preview mode.
        _outputController.add(Me.UserContext, "HtsImportErrListEdit", 1, ReportSyurui.Data, reportData)

        '共通帳票起動
        _reportController.ReportStart(Me.UserContext, OutputSyurui.Preview, PrintSyurui.Report, False, _outputController, False, False)
    End Sub

    Private Sub CloseWithParent()
        ' DialogResult OK also prevents MyFormClosing from changing the result.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub CloseBackParent()
        ' Cancel here is a return without importing, but MyFormClosing turns a Cancel into OK when
        ' the user closes the window directly.
        Me.DialogResult = DialogResult.Cancel
    End Sub

#End Region

End Class

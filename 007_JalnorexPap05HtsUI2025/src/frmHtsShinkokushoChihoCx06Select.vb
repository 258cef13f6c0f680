' Shows a selection dialog of prefectures. On load it fetches data through a gateway and fills a
' two-column sheet with code and name, taken from one of two row sets depending on the first
' basic-info row. The user can type a code and press Enter, select rows and press F10, or
' double-click the sheet. Each path copies code and name into rowStatus entries, puts them in a
' list, assigns that list to SelectMeisaiList on the holder taken from DataHolder, and closes the
' form. F12 sets DataHolder to Nothing before closing, and SF12 closes all forms through
' FormController.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Const
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ComboBase
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
<ClassVersion("1.4.0")>
Public Class frmHtsShinkokushoChihoCx06Select
    Inherits FormBase

#Region "フィールド"
    ''' <summary>
    ''' 選択状態を保持するデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private SelectMeisaiList As ArrayList

    ''' <summary>
    ''' 行の状態を保持するデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private selectRowStatus As HtsReportDataHolder.rowStatus

#End Region
    ''' <summary>
    ''' 画面を読み込んだ時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx06Select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim gw As HtsShinkokushoChihoCx06OutputBusinessLogicGW
        Dim htsOuData As Data2025.HtsC06Data
        Dim htsSonoData As Data2025.HtsC06Sono2Data
        Dim htsbasic As Data2025.HtsBasicInfoData

        Try
            gw = New HtsShinkokushoChihoCx06OutputBusinessLogicGW
            ' GetData is called once for each of the three data sets, and each result is kept in
            ' its own local.
            htsOuData = gw.GetData(UserContext).HtsC06xData() '総数分のデータ数が返される
            htsSonoData = gw.GetData(UserContext).HtsC06Sono2Data() '総数分のデータ数が返される
            htsbasic = gw.GetData(UserContext).HtsBasicInfoData() '総数分のデータ数が返される

            Me.InitFunctionButton() 'ファンクションボタン初期化

            '明細データサイズ分シート行を設定
            If (htsbasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0") Then
                ' The sheet row count is the count of whichever row set the JigyoYoshikiKbn test
                ' chooses, so an empty set leaves the sheet with no rows.
                Me.shtTodohuken.MaxRows = htsOuData.M_HtsC06.Rows.Count
            Else
                Me.shtTodohuken.MaxRows = htsSonoData.M_HtsC06Sono2.Rows.Count
            End If

            Me.shtTodohuken.Controller.InitCell()          'シートの初期化

            ' The loop repeats the JigyoYoshikiKbn test used to size the sheet, so every index i
            ' reads the same row set that set MaxRows and stays in range.
            For i As Integer = 0 To Me.shtTodohuken.MaxRows - 1
                If (htsbasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0") Then
                    Me.shtTodohuken.Item(0, i).Text = htsOuData.M_HtsC06(i).TodofukenCode     '都道府県コード
                    Me.shtTodohuken.Item(1, i).Text = htsOuData.M_HtsC06(i).TodofukenName     '都道府県名
                Else
                    Me.shtTodohuken.Item(0, i).Text = htsSonoData.M_HtsC06Sono2(i).TodofukenCode     '都道府県コード
                    Me.shtTodohuken.Item(1, i).Text = htsSonoData.M_HtsC06Sono2(i).TodofukenName     '都道府県名
                End If
            Next

            ' The height is set only when at least one row exists, so a sheet with no rows is left
            ' alone.
            If Me.shtTodohuken.MaxRows > 0 Then
                Me.shtTodohuken.Rows.SetAllRowsHeight(20)
            End If

            ' Removing the control's Enter shortcut lets the Enter key reach the
            ' txtTodohukenSelect_KeyDown handler, which does the code lookup.
            Me.txtTodohukenSelect.Shortcuts.Remove(Keys.Enter)
        Catch ex As Exception
            ' Any failure while loading shows this message and leaves the form open with whatever
            ' rows were already filled.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションボタンを初期化します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        'ファンクションボタンの設定
        Me.uclFunction.F1Enabled = True
        ' Only F1, F10, F12, SF1 and SF12 are enabled. The rest are disabled with blank labels,
        ' and this class handles F10, F12 and SF12.
        Me.uclFunction.F1KeyText = "ヘルプ"
        Me.uclFunction.F2Enabled = False
        Me.uclFunction.F2KeyText = ""
        Me.uclFunction.F3Enabled = False
        Me.uclFunction.F3KeyText = ""
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        Me.uclFunction.F5Enabled = False
        Me.uclFunction.F5KeyText = ""
        Me.uclFunction.F6Enabled = False
        Me.uclFunction.F6KeyText = ""
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.F8Enabled = False
        Me.uclFunction.F8KeyText = ""
        Me.uclFunction.F9Enabled = False
        Me.uclFunction.F9KeyText = ""
        Me.uclFunction.F10Enabled = True
        Me.uclFunction.F10KeyText = "開始"
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""
        Me.uclFunction.F12Enabled = True
        Me.uclFunction.F12KeyText = "終了"
        Me.uclFunction.SF1Enabled = True
        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF2KeyText = ""
        Me.uclFunction.SF3Enabled = False
        Me.uclFunction.SF3KeyText = ""
        Me.uclFunction.SF4Enabled = False
        Me.uclFunction.SF4KeyText = ""
        Me.uclFunction.SF5Enabled = False
        Me.uclFunction.SF5KeyText = ""
        Me.uclFunction.SF6Enabled = False
        Me.uclFunction.SF6KeyText = ""
        Me.uclFunction.SF7Enabled = False
        Me.uclFunction.SF7KeyText = ""
        Me.uclFunction.SF8Enabled = False
        Me.uclFunction.SF8KeyText = ""
        Me.uclFunction.SF9Enabled = False
        Me.uclFunction.SF9KeyText = ""
        Me.uclFunction.SF10Enabled = False
        Me.uclFunction.SF10KeyText = ""
        Me.uclFunction.SF11Enabled = False
        Me.uclFunction.SF11KeyText = ""
        Me.uclFunction.SF12Enabled = True
        Me.uclFunction.SF12KeyText = "全終了"
    End Sub

    ''' <summary>
    ''' 全選択ボタンが押された時の処理を実行します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        ' The range runs from the first cell to the last column and last row. With two columns and
        ' 47 rows, it is Range(0, 0, 1, 46).
        Try
            '全選択する
            Me.shtTodohuken.CellRange = New Range(0, 0, Me.shtTodohuken.MaxColumns - 1, Me.shtTodohuken.MaxRows - 1)
            '全選択する
            Me.shtTodohuken.UIAction = UIAction.Copy

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' テキストボックスでEnter押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTodohukenSelect_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTodohukenSelect.KeyDown
        Try
            ' The active position is read before the key is handled, so Up and Down move one row
            ' from where the cursor was.
            Dim activePos As Position = Me.shtTodohuken.ActivePosition
            Dim holder As New HtsReportDataHolder
            holder = DataHolder

            ' selectMeisaiList is the same field as SelectMeisaiList, because Visual Basic names
            ' ignore case. It is replaced with a new list on every key press, including the arrow
            ' and page keys.
            selectMeisaiList = New ArrayList

            'キーによって処理を分岐
            Select Case e.KeyCode
                Case Keys.Enter
                    '数値が何も入力されていないor範囲外ならば入力をクリアする
                    If IsNothing(txtTodohukenSelect.Value) OrElse CDec(txtTodohukenSelect.Value) > 47 OrElse CDec(txtTodohukenSelect.Value) < 0 Then
                        txtTodohukenSelect.Value = Nothing
                        txtTodohukenSelect.Focus()
                        Exit Sub
                    End If

                    '都道府県コード取得
                    For j As Integer = 0 To Me.shtTodohuken.MaxRows - 1
                        ' Only the cell text is trimmed. The box Text must equal the trimmed code
                        ' string exactly for the row to match.
                        If Trim((shtTodohuken.Item(0, j).Text)).Equals(txtTodohukenSelect.Text) Then
                            '選択されたデータを設定
                            selectRowStatus.TodofukenCode = Me.shtTodohuken.Item(0, j).Text
                            selectRowStatus.TodofukenName = Me.shtTodohuken.Item(1, j).Text
                            ' The first matching row becomes the only entry in the list, and the
                            ' form closes at once.
                            selectMeisaiList.Add(selectRowStatus)
                            holder.SelectMeisaiList = selectMeisaiList
                            Me.Close()
                            Exit Sub
                        End If
                    Next
                    ' When no row matches, the form stays open and the typed value is kept.
                    Exit Sub

                Case Keys.Up
                    ' Up stops at row 0 and Down stops at the last row, so the active cell never
                    ' leaves the sheet.
                    If activePos.Row > 0 Then
                        shtTodohuken.ActivePosition = New Position(activePos.Column, activePos.Row - 1)
                    End If
                Case Keys.Down
                    If activePos.Row < Me.shtTodohuken.MaxRows - 1 Then
                        shtTodohuken.ActivePosition = New Position(activePos.Column, activePos.Row + 1)
                    End If
                Case Keys.PageUp
                    Me.shtTodohuken.Controller.PageScroll(False)
                Case Keys.PageDown
                    Me.shtTodohuken.Controller.PageScroll(True)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーF10押下時の動作
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F10KeyDown() Handles uclFunction.F10KeyDown
        Try
            Dim holder As New HtsReportDataHolder
            holder = DataHolder

            selectMeisaiList = New ArrayList

            Dim rowCnt As Integer
            ' Each row block of the current selection is walked top to bottom. Blocks can overlap,
            ' so one row may be added more than once.
            Dim blocks() As Range = shtTodohuken.GetBlocks(BlocksType.Row)

            '選択されているデータを取得。選択されているデータがあった場合選択されたリストに追加していく
            For Each rg As Range In blocks
                For rowCnt = rg.TopRow To rg.BottomRow
                    ' The same selectRowStatus field is filled for each row and then added to the
                    ' list.
                    selectRowStatus.TodofukenCode = Me.shtTodohuken.Item(0, rowCnt).Text
                    selectRowStatus.TodofukenName = Me.shtTodohuken.Item(1, rowCnt).Text
                    selectMeisaiList.Add(selectRowStatus)

                Next
            Next

            ' With nothing selected, the method returns without touching the holder, and the form
            ' stays open.
            If selectMeisaiList.Count < 1 Then
                Exit Sub
            End If

            'リストの中で重複する項目を削除する
            RemoveSameItem()

            ' Only the de-duplicated list, in sheet order, is stored before closing.
            holder.SelectMeisaiList = selectMeisaiList
            Me.Close()

            Exit Sub

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' リストの中で重複する項目を削除する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RemoveSameItem()
        ''ハッシュテーブルを作成し、県コードをキーにデータを追加する
        Dim table As New Hashtable

        ' Only the first entry for each prefecture code goes into the Hashtable. Later duplicates
        ' are skipped.
        For j As Integer = 0 To selectMeisaiList.Count - 1
            Dim row As HtsReportDataHolder.rowStatus = CType(selectMeisaiList.Item(j), HtsReportDataHolder.rowStatus)
            If table.ContainsKey(row.TodofukenCode) = False Then
                table.Add(row.TodofukenCode, row)
            End If
        Next j

        ''削除後のデータを追加するためテーブルのクリア
        Dim alKeyList As New ArrayList
        ' The Hashtable keeps no order, so keys are gathered again by walking the sheet from top
        ' to bottom.
        alKeyList.Clear()

        ''選択されたシート上のデータ順にキーを格納
        For j As Integer = 0 To shtTodohuken.MaxRows - 1
            If (table.ContainsKey(Me.shtTodohuken.Item(0, j).Text)) Then
                alKeyList.Add(Me.shtTodohuken.Item(0, j).Text)
            Else
                '何もしない
            End If
        Next j

        ''selectMeisaiListのクリア
        selectMeisaiList.Clear()
        ''alKeyListのキーに対応する行の状態を取得し、selectMeisaiListに追加
        For j As Integer = 0 To alKeyList.Count - 1
            ' Example: blocks of rows 5–6 and 2–5 give the list 5, 6, 2, 3, 4, 5. The table keeps
            ' five codes, and the list is rebuilt as rows 2, 3, 4, 5, 6.
            selectMeisaiList.Add(table.Item(alKeyList.Item(j)))
        Next j
    End Sub

    ''' <summary>
    ''' F12キーダウン時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' DataHolder is set to Nothing before the form closes.
            DataHolder = Nothing
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キーダウン時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            ' Rather than closing only this form, SF12 asks FormController to close all forms.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' シートをダブルクリックした時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTodohuken_CellDoubleClick(sender As Object, e As ClickEventArgs) Handles shtTodohuken.CellDoubleClick
        '画面を閉じる
        uclFunction_F10KeyDown()
    End Sub

End Class

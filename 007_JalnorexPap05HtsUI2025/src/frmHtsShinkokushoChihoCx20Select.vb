' Loads municipality detail rows from a service gateway into a three-column grid (code, prefecture
' name, municipality name) and lets the user pick municipalities from it. There are two ways to
' pick: type a code and press Enter, or select grid blocks and press F10 or double-click. Picked
' rows are copied into rowStatusShichoson records, gathered in SelectMeisaiList and stored on
' DataHolder.SelectMeisaiList just before the form closes. The F10 path removes duplicate codes
' and puts the rows in grid order, while the Enter path stores one row. F12 closes this form
' without storing anything.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Public Class frmHtsShinkokushoChihoCx20Select
    Inherits FormBase

    ''' <summary>
    ''' Rebuilt from scratch on each Enter or F10. RemoveSameItem rewrites it in place, so it must
    ''' be filled before that call.
    ''' </summary>
    Private SelectMeisaiList As ArrayList
    ''' <summary>
    ''' Scratch record that is overwritten with a row's three cell values before each Add.
    ''' </summary>
    Private selectRowStatus As HtsReportDataHolder.rowStatusShichoson
    Private Sub frmHtsShinkokushoChihoCx20Select_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'シ第二十号様式対象市町村選択データの取得
            Dim soShinkokushoChihoCx20OutputBL = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsShinkokushoChihoCx20OutputBusinessLogicGW
            Dim c20MeisaiData As Jalnorex.Pap05.Hts.Data2025.HtsC20MeisaiData = soShinkokushoChihoCx20OutputBL.GetData(UserContext).HtsC20MeisaiData

            '初期化処理
            InitFunctionButton()
            ' Sizing the sheet to the data row count makes the fill loop below cover exactly each
            ' data row; with no data it has zero rows and the loop does not run.
            shtShichoson.MaxRows = c20MeisaiData.M_HtsC20Meisai.Rows.Count
            shtShichoson.Controller.InitCell()

            '登録されているデータをシートにセット
            For i As Integer = 0 To shtShichoson.MaxRows - 1
                ' Column 0 must hold the code, because the Enter lookup, the F10 collection and
                ' RemoveSameItem all read the code from column 0.
                shtShichoson(0, i).Text = c20MeisaiData.M_HtsC20Meisai.Item(i).ShikuchosonCode
                shtShichoson(1, i).Text = c20MeisaiData.M_HtsC20Meisai.Item(i).TodofukenName
                shtShichoson(2, i).Text = c20MeisaiData.M_HtsC20Meisai.Item(i).ShichosonName
            Next

            '行の高さを20に変更する
            If shtShichoson.MaxRows > 0 Then
                ' Only applied when at least one row exists.
                shtShichoson.Rows.SetAllRowsHeight(20)
            End If

            '入力項目のショートカットを削除する
            txtShichosonSelect.Shortcuts.Remove(Keys.Enter)
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' Enables only F1 (help), F10 (start), F12 (end), SF1 (item help) and SF12 (exit all); every
    ''' other key is disabled with blank text.
    ''' </summary>
    Private Sub InitFunctionButton()
        With Me.uclFunctionControl1
            .F1Enabled = True
            .F1KeyText = "ヘルプ"
            .F2Enabled = False
            .F2KeyText = ""
            .F3Enabled = False
            .F3KeyText = ""
            .F4Enabled = False
            .F4KeyText = ""
            .F5Enabled = False
            .F5KeyText = ""
            .F6Enabled = False
            .F6KeyText = ""
            .F7Enabled = False
            .F7KeyText = ""
            .F8Enabled = False
            .F8KeyText = ""
            .F9Enabled = False
            .F9KeyText = ""
            .F10Enabled = True
            .F10KeyText = "開始"
            .F11Enabled = False
            .F11KeyText = ""
            .F12Enabled = True
            .F12KeyText = "終了"
            .SF1Enabled = True
            .SF1KeyText = "項目ﾍﾙﾌﾟ"
            .SF2Enabled = False
            .SF2KeyText = ""
            .SF3Enabled = False
            .SF3KeyText = ""
            .SF4Enabled = False
            .SF4KeyText = ""
            .SF5Enabled = False
            .SF5KeyText = ""
            .SF6Enabled = False
            .SF6KeyText = ""
            .SF7Enabled = False
            .SF7KeyText = ""
            .SF8Enabled = False
            .SF8KeyText = ""
            .SF9Enabled = False
            .SF9KeyText = ""
            .SF10Enabled = False
            .SF10KeyText = ""
            .SF11Enabled = False
            .SF11KeyText = ""
            .SF12Enabled = True
            .SF12KeyText = "全終了"
        End With

    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Try
            ' Spans every column and row, so with 3 columns and 50 rows this becomes Range(0, 0,
            ' 2, 49). Setting UIAction afterwards turns that range into a selection that F10 can
            ' read.
            shtShichoson.CellRange = New Range(0, 0, shtShichoson.MaxColumns - 1, shtShichoson.MaxRows - 1)
            shtShichoson.UIAction = UIAction.RangeSelect
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Handles keys typed in the code box, which only reaches this handler as Enter because the
    ''' Enter shortcut was removed at load. Up, Down, PageUp and PageDown are passed on to move the
    ''' grid.
    ''' </summary>
    Private Sub txtShichosonSelect_KeyDown( _
                   ByVal sender As Object, _
                   ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles txtShichosonSelect.KeyDown

        Try
            'カレントポジション保存
            Dim curPosition As GrapeCity.Win.ElTabelle.Position
            ' Captured before any movement so that Up and Down step one row from where the cursor
            ' was.
            curPosition = shtShichoson.ActivePosition

            Dim reportDataHolder As New HtsReportDataHolder
            ' The selection result is written through this reference to DataHolder.
            reportDataHolder = DataHolder

            SelectMeisaiList = New ArrayList
            Select Case e.KeyCode

                Case Keys.Enter
                    ' Rejects an empty box and values outside 0 to 999999 by clearing the box and
                    ' keeping focus; for example, 1000000 is refused. A value CDec cannot convert
                    ' throws and lands in the Catch below.
                    If IsNothing(txtShichosonSelect.Value) OrElse CDec(txtShichosonSelect.Value) > 999999 OrElse CDec(txtShichosonSelect.Value) < 0 Then
                        txtShichosonSelect.Value = Nothing
                        txtShichosonSelect.Focus()
                        Exit Sub
                    End If
                    For i As Integer = 0 To shtShichoson.MaxRows - 1
                        ' Compares the trimmed cell text with the box text as typed, and stops at
                        ' the first matching row. If no row matches, nothing is stored and the
                        ' form stays open.
                        If Trim(shtShichoson(0, i).Text).Equals(txtShichosonSelect.Text) Then
                            selectRowStatus.ShikuchosonCode = shtShichoson(0, i).Text
                            selectRowStatus.TodofukenName = shtShichoson(1, i).Text
                            selectRowStatus.ShichosonName = shtShichoson(2, i).Text
                            SelectMeisaiList.Add(selectRowStatus)
                            reportDataHolder.SelectMeisaiList = SelectMeisaiList
                            Me.Close()
                            Exit Sub
                        End If
                    Next

                Case Keys.Up
                    ' Up stops at row 0.
                    If curPosition.Row > 0 Then
                        shtShichoson.ActivePosition = New GrapeCity.Win.ElTabelle.Position(curPosition.Column, curPosition.Row - 1)
                    End If

                Case Keys.Down
                    ' Down stops at the last row, MaxRows - 1.
                    If curPosition.Row < shtShichoson.MaxRows - 1 Then
                        shtShichoson.ActivePosition = New GrapeCity.Win.ElTabelle.Position(curPosition.Column, curPosition.Row + 1)
                    End If

                Case Keys.PageUp
                    ' False scrolls one page up and True one page down.
                    shtShichoson.Controller.PageScroll(False)

                Case Keys.PageDown
                    shtShichoson.Controller.PageScroll(True)

            End Select

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub uclFunction_F10KeyDown() Handles uclFunctionControl1.F10KeyDown
        Try
            Dim reportDataHolder As New HtsReportDataHolder
            reportDataHolder = DataHolder
            SelectMeisaiList = New ArrayList

            ' Each selected block yields its rows from top to bottom. Overlapping blocks or
            ' repeated selections can add the same row more than once, which RemoveSameItem later
            ' collapses.
            Dim blocks() As Range = shtShichoson.GetBlocks(BlocksType.SelectBlocks)
            Dim rows As Integer

            For Each blockCell As Range In blocks
                For rows = blockCell.TopRow To blockCell.BottomRow
                    selectRowStatus.ShikuchosonCode = shtShichoson(0, rows).Text
                    selectRowStatus.TodofukenName = shtShichoson(1, rows).Text
                    selectRowStatus.ShichosonName = shtShichoson(2, rows).Text
                    SelectMeisaiList.Add(selectRowStatus)
                Next
            Next
            ' With no selected rows, the handler returns without storing a result, so the form
            ' stays open.
            If SelectMeisaiList.Count < 1 Then
                Exit Sub
            End If

            RemoveSameItem()
            reportDataHolder.SelectMeisaiList = SelectMeisaiList
            Me.Close()


        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 重複データ削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RemoveSameItem()
        ' Runs three passes. First it keeps the first record seen for each code in tmpHT. Then it
        ' scans the grid top to bottom, collecting codes present in tmpHT. Finally it refills
        ' SelectMeisaiList in that grid order. For example, picks from rows 5, 2 and 5 with codes
        ' A, B and A leave tmpHT {A, B}, the scan finds B (row 2) before A (row 5), and the list
        ' becomes B, A.
        Dim tmpHT As New Hashtable()
        Dim i As Integer
        Dim rowData As HtsReportDataHolder.rowStatusShichoson
        For i = 0 To SelectMeisaiList.Count - 1
            rowData = CType(SelectMeisaiList.Item(i), HtsReportDataHolder.rowStatusShichoson)
            If Not tmpHT.ContainsKey(rowData.ShikuchosonCode) Then
                tmpHT.Add(rowData.ShikuchosonCode, rowData)
            End If
        Next
        Dim keyArray As New ArrayList()
        keyArray.Clear()
        Dim row As Integer
        For row = 0 To shtShichoson.MaxRows - 1
            ' Matches on the same column 0 text the records were built from, so each kept code is
            ' found again at its grid row.
            If tmpHT.ContainsKey(shtShichoson(0, row).Text) Then
                keyArray.Add(shtShichoson(0, row).Text)
            End If
        Next
        ' Clearing and refilling keeps the same list object rather than replacing it.
        SelectMeisaiList.Clear()
        Dim itemCount As Integer
        For itemCount = 0 To keyArray.Count - 1
            SelectMeisaiList.Add(tmpHT(keyArray(itemCount)))
        Next
    End Sub
    'F12キー押下時イベント
    Private Sub uclFunction_F12KeyDown() Handles uclFunctionControl1.F12KeyDown
        Try
            ' Closes only this form and leaves DataHolder.SelectMeisaiList untouched.
            Me.Close()

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    'SF12キー押下時イベント
    Private Sub uclFunction_SF12KeyDown() Handles uclFunctionControl1.SF12KeyDown
        Try
            'すべてのデータ入力フォームを閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    Private Sub shtShichoson_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtShichoson.CellDoubleClick
        ' A double-click confirms through the same path as F10, using whatever blocks are selected
        ' at that moment.
        Call uclFunction_F10KeyDown()
    End Sub

End Class

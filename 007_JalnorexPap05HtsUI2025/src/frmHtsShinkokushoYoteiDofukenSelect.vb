' Lets the user pick one or more prefectures from a two-column grid of code and name. On load, the
' grid is filled from one of two datasets, chosen by the JigyoYoshikiKbn flag in basic info. The
' user chooses rows by block selection, the select-all button, a double-click, or a code typed
' into txtTodohukenSelect followed by Enter. The chosen rows are gathered as rowStatus entries in
' SelectMeisaiList and written to the form's DataHolder before the form closes. F12 instead clears
' DataHolder, and SF12 closes every form through FormController.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

Imports Jalnorex.Pap05.Hts.Data2025

<ClassVersionAttribute("1.4.0")>
Public Class frmHtsShinkokushoYoteiDofukenSelect
    Inherits FormBase

    ''' <summary>
    ''' Rebuilt on every F10 press and every key press in the text box. After RemoveSameItem it
    ''' holds at most one entry per code, in grid row order.
    ''' </summary>
    Private SelectMeisaiList As ArrayList
    ''' <summary>
    ''' Created once in MyLoad and reused as the buffer whose code and name are overwritten before
    ''' each Add in the F10 and Enter paths.
    ''' </summary>
    Private selectRowStatus As HtsReportDataHolder.rowStatus

#Region "Form Initialize"

    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'ビジネスロジックゲートウェイを作成
            Dim HtsShinkokushoYoteiBL As New HtsShinkokushoYoteiOutputBusinessLogicGW()
            ' Each of these three lines makes its own GetData call on the gateway, so the data is
            ' fetched three times.
            Dim HtsYoteiDofuken_Ent As Data2025.HtsYoteiDofukenData = HtsShinkokushoYoteiBL.GetData(UserContext).HtsYoteiDofukenData
            Dim HtsYoteiDofukenSono2_Ent As Data2025.HtsYoteiDofukenSono2Data = HtsShinkokushoYoteiBL.GetData(UserContext).HtsYoteiDofukenSono2Data
            Dim HtsBasicInfoData As Data2025.HtsBasicInfoData = HtsShinkokushoYoteiBL.GetData(UserContext).HtsBasicInfoData


            selectRowStatus = New HtsReportDataHolder.rowStatus()

            'Functionボタンの表示設定
            InitFunctionButton()

            '事業別確認
            If HtsBasicInfoData.M_HtsBasicInfo.Item(0).JigyoYoshikiKbn = "0" Then
                ' MaxRows is set to exactly the dataset's row count, so grid row i maps to dataset
                ' row i. For example, 47 rows give grid rows 0 to 46.
                shtTodohuken.MaxRows = HtsYoteiDofuken_Ent.M_HtsYoteiDofuken.Rows.Count
            Else
                shtTodohuken.MaxRows = HtsYoteiDofukenSono2_Ent.M_HtsYoteiDofukenSono2.Rows.Count
            End If
            Me.shtTodohuken.Controller.InitCell()
            For i As Integer = 0 To shtTodohuken.MaxRows - 1
                ' The same flag test is repeated here, so rows are read from the same dataset that
                ' set MaxRows.
                If HtsBasicInfoData.M_HtsBasicInfo.Item(0).JigyoYoshikiKbn = "0" Then
                    shtTodohuken(0, i).Text = HtsYoteiDofuken_Ent.M_HtsYoteiDofuken(i).TodofukenCode
                    shtTodohuken(1, i).Text = HtsYoteiDofuken_Ent.M_HtsYoteiDofuken(i).TodofukenName
                Else
                    shtTodohuken(0, i).Text = HtsYoteiDofukenSono2_Ent.M_HtsYoteiDofukenSono2(i).TodofukenCode
                    shtTodohuken(1, i).Text = HtsYoteiDofukenSono2_Ent.M_HtsYoteiDofukenSono2(i).TodofukenName
                End If
            Next

            ' Row heights are only set when at least one row exists.
            If shtTodohuken.MaxRows > 0 Then
                shtTodohuken.Rows.SetAllRowsHeight(20)
            End If
            ' Removing Enter from the control's shortcuts stops it from being consumed there,
            ' leaving it to the Keys.Enter branch of txtTodohukenSelect_KeyDown.
            txtTodohukenSelect.Shortcuts.Remove(Keys.Enter)


        Catch ex As Exception
            ' After the message the form stays open, with whatever rows were filled before the
            ' failure.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Of the function keys, only F1, F10, F12, SF1 and SF12 are enabled and labelled; all others
    ''' are disabled with blank text. This file handles F10, F12 and SF12.
    ''' </summary>
    Private Sub InitFunctionButton()
        Me.uclFunction.F1Enabled = True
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
        '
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

#End Region

#Region " Button Events "

    ''' <summary>
    ''' [全て選択]ボタンがクリックされた時に、すべてのコード項目を選択する。
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Try
            ' The range spans every column and every row, from 0 to MaxColumns-1 and 0 to
            ' MaxRows-1.
            shtTodohuken.CellRange = New Range(0, 0, shtTodohuken.MaxColumns - 1, shtTodohuken.MaxRows - 1)
            shtTodohuken.UIAction = CType(6, UIAction)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーF10（開始） 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F10KeyDown() Handles uclFunction.F10KeyDown
        Try

            Dim row As Integer
            Dim sheetSpread As Range
            Dim SpreadBlock As Range()

            Dim sh As HtsReportDataHolder

            sh = New HtsReportDataHolder
            ' The new instance is replaced at once, so sh refers to the form's DataHolder and the
            ' later write to sh.SelectMeisaiList lands there.
            sh = DataHolder

            SelectMeisaiList = New ArrayList()
            'スプレッド上で選択されているセルの範囲(列範囲で複数指定されている場合、ブロックごとに集約)をオブジェクト配列として返します。
            SpreadBlock = shtTodohuken.GetBlocks(CType(2, BlocksType))

            '選択範囲に存在する行をリストへ格納する。
            For Each sheetSpread In SpreadBlock
                ' Rows run from TopRow to BottomRow inclusive. Overlapping blocks add a row more
                ' than once; for example, blocks over rows 2-4 and 3-5 give six entries for four
                ' rows, and RemoveSameItem removes the repeats.
                For row = sheetSpread.TopRow To sheetSpread.BottomRow
                    Me.selectRowStatus.TodofukenCode = Me.shtTodohuken(0, row).Text
                    Me.selectRowStatus.TodofukenName = Me.shtTodohuken(1, row).Text

                    SelectMeisaiList.Add(selectRowStatus)
                Next
            Next

            ' With nothing selected, the form stays open and DataHolder is not changed.
            If SelectMeisaiList.Count < 1 Then Exit Sub

            RemoveSameItem()

            '選択されたデータを受け渡し領域にセット
            sh.SelectMeisaiList = SelectMeisaiList
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Drops repeated codes and puts the list into grid order. The first entry stored for each code
    ''' is kept in a Hashtable keyed by code, then the grid is scanned from top to bottom to rebuild
    ''' the list. For example, a selection of codes 13, 01, 13 becomes 01, 13 if 01 sits above 13 in
    ''' the grid.
    ''' </summary>
    Sub RemoveSameItem()
        Dim i As Integer
        Dim row As Integer

        Const CODE_COL As Integer = 0

        Dim selectTodofukenList As New Hashtable()
        Dim sheetTodofukenList As ArrayList
        Dim selectStatus As HtsReportDataHolder.rowStatus

        For i = 0 To SelectMeisaiList.Count - 1
            selectStatus = CType(SelectMeisaiList(i), HtsReportDataHolder.rowStatus)
            ' Only the first occurrence of a code is stored; later duplicates are ignored.
            If selectTodofukenList.ContainsKey(selectStatus.TodofukenCode) = False Then
                selectTodofukenList.Add(selectStatus.TodofukenCode, selectStatus)
            End If
        Next

        sheetTodofukenList = New ArrayList()
        sheetTodofukenList.Clear()

        For row = 0 To Me.shtTodohuken.MaxRows - 1
            If selectTodofukenList.ContainsKey(Me.shtTodohuken(CODE_COL, row).Text) Then
                sheetTodofukenList.Add(Me.shtTodohuken(CODE_COL, row).Text)
            End If
        Next

        ' The list is cleared only after the scan, because the Hashtable still holds the entries
        ' that will be added back.
        SelectMeisaiList.Clear()
        For i = 0 To sheetTodofukenList.Count - 1
            ' The Hashtable lookup returns the rowStatus entry stored for that code.
            SelectMeisaiList.Add(selectTodofukenList(sheetTodofukenList(i)))
        Next

    End Sub

    ''' <summary>
    ''' ファンクションキーF12（閉じる） 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            'データはセットしないで閉じる
            DataHolder = Nothing
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーSF12（全終了）
    ''' </summary>
    Private Sub uclFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            ' Closes all forms managed by the FormController singleton, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' スプレッドダブルクリックでボタン押下と同じ動き
    ''' </summary>
    Private Sub shtTodohuken_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtTodohuken.CellDoubleClick
        '開始ボタンと同じ動き
        uclFunction_F10KeyDown()
    End Sub

    ''' <summary>
    ''' Enter submits the single code typed in the box. Up and Down move the active cell one row and
    ''' stop at the grid's edges. PageUp and PageDown scroll the grid by a page. Any other key is
    ''' ignored, although SelectMeisaiList is reset on every key press.
    ''' </summary>
    Private Sub txtTodohukenSelect_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtTodohukenSelect.KeyDown
        Try
            Dim pos As Position
            Dim row As Integer
            Dim sh As HtsReportDataHolder

            pos = Me.shtTodohuken.ActivePosition
            sh = New HtsReportDataHolder
            sh = DataHolder

            SelectMeisaiList = New ArrayList()

            Select Case e.KeyCode
                ' Enterキーが押された場合
                Case Keys.Enter
                    '未入力または00-47以外の場合
                    If IsNothing(txtTodohukenSelect.Value) OrElse CDec(txtTodohukenSelect.Value) > 47 OrElse CDec(txtTodohukenSelect.Value) < 0 Then
                        ' Covers empty input and values outside 0 to 47. Non-numeric text makes
                        ' CDec throw, which is caught below.
                        txtTodohukenSelect.Value = Nothing
                        txtTodohukenSelect.Focus()
                    Else
                        For row = 0 To shtTodohuken.MaxRows - 1
                            ' Compares the box's Text, not its Value, with the trimmed grid code.
                            ' A box showing "1" does not match a grid code "01". If no row
                            ' matches, the loop ends and the form stays open.
                            If Trim(shtTodohuken(0, row).Text).Equals(txtTodohukenSelect.Text) Then
                                selectRowStatus.TodofukenCode = shtTodohuken(0, row).Text
                                selectRowStatus.TodofukenName = shtTodohuken(1, row).Text

                                SelectMeisaiList.Add(selectRowStatus)
                                ' Only one row is added, so RemoveSameItem is not needed on this
                                ' path.
                                sh.SelectMeisaiList = SelectMeisaiList
                                Me.Close()
                                Exit For
                            End If
                        Next
                    End If


                Case Keys.Up
                    ' On row 0 the empty Then branch leaves the position unchanged.
                    If pos.Row <= 0 Then
                    Else
                        ' The column is kept, so only the row moves.
                        Me.shtTodohuken.ActivePosition = New Position(pos.Column, pos.Row - 1)
                    End If
                Case Keys.Down
                    ' On the last row, Down does nothing.
                    If pos.Row >= Me.shtTodohuken.MaxRows - 1 Then
                    Else
                        Me.shtTodohuken.ActivePosition = New Position(pos.Column, pos.Row + 1)
                    End If
                Case Keys.Prior
                    ' False scrolls up a page for PageUp; True below scrolls down for PageDown.
                    Me.shtTodohuken.Controller.PageScroll(False)
                Case Keys.Next
                    Me.shtTodohuken.Controller.PageScroll(True)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class

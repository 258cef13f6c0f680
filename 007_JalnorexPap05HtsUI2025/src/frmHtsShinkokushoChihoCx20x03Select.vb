' Shows a picker that loads entries from the service gateway into a three-column sheet and hands
' the chosen rows back through the form's DataHolder. On load, the form fills the sheet and sets
' up the function keys. The user then either types a code and presses Enter for one exact match,
' or selects blocks of rows (or all rows) and confirms with F10 or a double-click. Both paths
' build SelectMeisaiList from sheet cell text and assign it to DataHolder.SelectMeisaiList before
' closing. F10 also drops duplicate codes and restores sheet order, while F12 clears DataHolder
' and SF12 asks FormController to close every form.
Imports Jalnorex.Pap05.Framework.UI

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Public Class frmHtsShinkokushoChihoCx20x03Select

#Region " Windows FomのDesigner用コード "
    ''' <summary>
    ''' Rows picked by the latest Enter or F10 action; a new ArrayList is created at the start of
    ''' each of those handlers.
    ''' </summary>
    Dim SelectMeisaiList As ArrayList
    ''' <summary>
    ''' One row object, created at load and refilled from the sheet cells for each picked row before
    ''' it is added to SelectMeisaiList.
    ''' </summary>
    Dim selectRowStatus As HtsReportDataHolder.rowStatusShichoson

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

#End Region

    Private Sub frmHtsShinkokushoChihoCx20x03Select_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'データ取得
            Dim svc As New Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW

            Dim data As Data2025.HtsC20x03Data = svc.GetData(MyBase.UserContext).HtsC20x03xData

            ' Created here, once, so that the Enter and F10 handlers have an object to fill.
            Me.selectRowStatus = New HtsReportDataHolder.rowStatusShichoson

            'ファンクションキー設定
            InitFunctionButton()

            Dim i As Integer
            'シート設定 
            Me.shtShichoson.MaxRows = data.M_HtsC20x03.Rows.Count
            Me.shtShichoson.Controller.InitCell()
            For i = 0 To shtShichoson.MaxRows - 1
                Me.shtShichoson.Item(0, i).Text = data.M_HtsC20x03(i).ShikuchosonCode
                Me.shtShichoson.Item(1, i).Text = data.M_HtsC20x03(i).TodofukenName
                Me.shtShichoson.Item(2, i).Text = data.M_HtsC20x03(i).ShichosonName
            Next
            If Me.shtShichoson.MaxRows > 0 Then
                Me.shtShichoson.Rows.SetAllRowsHeight(20)
            End If
            ' Enter is taken out of the text box's shortcuts, so the KeyDown handler below can
            ' treat Enter as the lookup key.
            Me.txtShichosonSelect.Shortcuts.Remove(Keys.Enter)

        Catch ex As Exception
            'エラーがあった場合は,エラーメッセージ
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' On any load failure only the message is shown; the form stays open with whatever was
            ' filled before the exception.
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションボタン初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        '1
        Me.uclFunction.F1Enabled = True
        Me.uclFunction.F1KeyText = "ヘルプ"
        '2
        Me.uclFunction.F2Enabled = False
        Me.uclFunction.F2KeyText = ""
        '3
        Me.uclFunction.F3Enabled = False
        Me.uclFunction.F3KeyText = ""
        '4
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        '5
        Me.uclFunction.F5Enabled = False
        Me.uclFunction.F5KeyText = ""
        '6
        Me.uclFunction.F6Enabled = False
        Me.uclFunction.F6KeyText = ""
        '7
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        '8
        Me.uclFunction.F8Enabled = False
        Me.uclFunction.F8KeyText = ""
        '9
        Me.uclFunction.F9Enabled = False
        Me.uclFunction.F9KeyText = ""
        '10
        Me.uclFunction.F10Enabled = True
        Me.uclFunction.F10KeyText = "開始"
        '11
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""
        '12
        Me.uclFunction.F12Enabled = True
        Me.uclFunction.F12KeyText = "終了"

        '1
        Me.uclFunction.SF1Enabled = True
        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        '2
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF2KeyText = ""
        '3
        Me.uclFunction.SF3Enabled = False
        Me.uclFunction.SF3KeyText = ""
        '4
        Me.uclFunction.SF4Enabled = False
        Me.uclFunction.SF4KeyText = ""
        '5
        Me.uclFunction.SF5Enabled = False
        Me.uclFunction.SF5KeyText = ""
        '6
        Me.uclFunction.SF6Enabled = False
        Me.uclFunction.SF6KeyText = ""
        '7
        Me.uclFunction.SF7Enabled = False
        Me.uclFunction.SF7KeyText = ""
        '8
        Me.uclFunction.SF8Enabled = False
        Me.uclFunction.SF8KeyText = ""
        '9
        Me.uclFunction.SF9Enabled = False
        Me.uclFunction.SF9KeyText = ""
        '10
        Me.uclFunction.SF10Enabled = False
        Me.uclFunction.SF10KeyText = ""
        '11
        Me.uclFunction.SF11Enabled = False
        Me.uclFunction.SF11KeyText = ""
        '12
        Me.uclFunction.SF12Enabled = True
        Me.uclFunction.SF12KeyText = "全終了"
    End Sub

    ''' <summary>
    ''' 全て選択ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAll.Click
        Try
            ' A range over every column and row of the sheet; applying SelectRange makes the whole
            ' list the current selection, which F10 then reads as one block.
            Me.shtShichoson.CellRange = New GrapeCity.Win.ElTabelle.Range(0, 0, shtShichoson.MaxColumns - 1, shtShichoson.MaxRows - 1)
            Me.shtShichoson.UIAction = GrapeCity.Win.ElTabelle.UIAction.SelectRange
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 市町村コードのテキストボックスキー押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShichosonSelect_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtShichosonSelect.KeyDown
        Try
            Dim currenPosition As GrapeCity.Win.ElTabelle.Position
            currenPosition = shtShichoson.ActivePosition
            Dim DataHolder As New HtsReportDataHolder
            ' From here on, the form's own DataHolder is used, so the list assigned to it below is
            ' what the holder carries once the form closes.
            DataHolder = Me.DataHolder
            Me.SelectMeisaiList = New ArrayList
            Dim i As Integer
            Select Case e.KeyCode
                Case Keys.Enter
                    ' Only numbers from 0 to 999999 are accepted; out-of-range or empty input
                    ' clears the box and keeps focus there. A value CDec cannot convert throws,
                    ' and the Catch shows the error message.
                    If IsNothing(Me.txtShichosonSelect.Value) OrElse CDec(Me.txtShichosonSelect.Value) > 999999 OrElse CDec(Me.txtShichosonSelect.Value) < 0 Then
                        Me.txtShichosonSelect.Value = Nothing
                        Me.txtShichosonSelect.Focus()
                        Exit Sub
                    End If
                    For i = 0 To shtShichoson.MaxRows - 1
                        ' The cell text is trimmed but the typed text is not, so the match is
                        ' exact after trimming the cell. Only the first matching row is taken, and
                        ' the form closes at once. With no match, nothing is assigned and the form
                        ' stays open.
                        If Trim(shtShichoson.Item(0, i).Text).Equals(Me.txtShichosonSelect.Text) Then
                            selectRowStatus.ShikuchosonCode = shtShichoson.Item(0, i).Text
                            selectRowStatus.TodofukenName = shtShichoson.Item(1, i).Text
                            selectRowStatus.ShichosonName = shtShichoson.Item(2, i).Text
                            SelectMeisaiList.Add(selectRowStatus)
                            DataHolder.SelectMeisaiList = SelectMeisaiList
                            Me.Close()
                            Exit Sub
                        End If
                    Next

                Case Keys.Up
                    '最上部でなければ、１行上へ
                    If currenPosition.Row > 0 Then
                        ' Up and Down move the sheet's active row while focus stays in the text
                        ' box; the column is kept and the first and last rows are bounds.
                        Me.shtShichoson.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currenPosition.Column, currenPosition.Row - 1)
                    End If
                Case Keys.Down
                    '最下部でなければ、１行下へ
                    If currenPosition.Row < shtShichoson.MaxRows - 1 Then 'シート最大値
                        Me.shtShichoson.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currenPosition.Column, currenPosition.Row + 1)
                    End If
                Case Keys.PageUp
                    ' PageUp passes False and PageDown passes True to scroll the sheet by a page.
                    shtShichoson.Controller.PageScroll(False)
                Case Keys.PageDown
                    shtShichoson.Controller.PageScroll(True)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub uclFunction_F10KeyDown() Handles uclFunction.F10KeyDown
        Try
            Dim DataHolder As New HtsReportDataHolder
            DataHolder = Me.DataHolder
            ' Because ArrayList is a reference type, the holder gets this same list object here,
            ' so it stays an empty list if nothing is selected and the early exit below leaves the
            ' form open.
            Me.SelectMeisaiList = New ArrayList
            '選択処理を行った市町村コードの一覧を返す
            DataHolder.SelectMeisaiList = Me.SelectMeisaiList
            Dim i As Integer
            Dim sheetRange As GrapeCity.Win.ElTabelle.Range
            Dim sheetRangeArray As GrapeCity.Win.ElTabelle.Range()
            ' Each selected block is walked row by row, so overlapping blocks add the same row
            ' more than once; RemoveSameItem handles that.
            sheetRangeArray = Me.shtShichoson.GetBlocks(GrapeCity.Win.ElTabelle.BlocksType.Selection)
            For Each sheetRange In sheetRangeArray
                For i = sheetRange.TopRow To sheetRange.BottomRow
                    Me.selectRowStatus.ShikuchosonCode = shtShichoson(0, i).Text
                    Me.selectRowStatus.TodofukenName = shtShichoson(1, i).Text
                    Me.selectRowStatus.ShichosonName = shtShichoson(2, i).Text
                    SelectMeisaiList.Add(selectRowStatus)
                Next
            Next
            '処理対象市町村が選択されていない場合は何もしない
            If Me.SelectMeisaiList.Count < 1 Then
                Exit Sub
            End If
            ' For example, blocks over rows 5–6 and then 2–5 give codes in order 5, 6, 2, 3, 4, 5;
            ' after RemoveSameItem the list is rows 2, 3, 4, 5, 6.
            RemoveSameItem()
            '選択処理を行った市町村コードの一覧を返す
            DataHolder.SelectMeisaiList = Me.SelectMeisaiList

            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 同一の市町村に対する処理の場合に重複コードを削除する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RemoveSameItem()
        'ハッシュテーブルによる処理
        Dim typeArray As Hashtable = New Hashtable()
        ' The first entry for each ShikuchosonCode is kept in the Hashtable; later entries with
        ' the same code are skipped.
        For i As Integer = 0 To SelectMeisaiList.Count - 1
            Dim rowStatus As HtsReportDataHolder.rowStatusShichoson = CType(SelectMeisaiList.Item(i), HtsReportDataHolder.rowStatusShichoson)
            If Not typeArray.ContainsKey(rowStatus.ShikuchosonCode) Then
                typeArray.Add(rowStatus.ShikuchosonCode, rowStatus)
            End If
        Next i
        Dim ShikuchosonArray As ArrayList = New ArrayList
        ShikuchosonArray.Clear()
        ' Walking the sheet from the top rebuilds the order by sheet row rather than by selection
        ' order, matching the cell text against the Hashtable keys.
        For sheetRow As Integer = 0 To Me.shtShichoson.MaxRows - 1
            If typeArray.ContainsKey(shtShichoson(0, sheetRow).Text) Then
                ShikuchosonArray.Add(shtShichoson(0, sheetRow).Text)
            End If
        Next
        ' The same list object is cleared and refilled, so any holder already pointing at it sees
        ' the cleaned result.
        SelectMeisaiList.Clear()
        For sheetRow As Integer = 0 To ShikuchosonArray.Count - 1
            SelectMeisaiList.Add(typeArray.Item(ShikuchosonArray.Item(sheetRow)))
        Next

    End Sub

    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' Unlike Enter and F10, which fill DataHolder.SelectMeisaiList, F12 sets the form's
            ' DataHolder to Nothing before closing.
            DataHolder = Nothing
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub uclFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            ' Closing goes through FormController, which is asked to close all forms rather than
            ' only this one.
            Jalnorex.Pap05.Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub shtShichoson_CellDoubleClick(sender As Object, e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtShichoson.CellDoubleClick
        ' A double-click on any cell confirms the current selection exactly as F10 does.
        Call Me.uclFunction_F10KeyDown()
    End Sub
End Class

' Shows one sheet row per entry of the parent form's tree info table so the user can tick whether
' each report is output, and writes each tick back to the matching output-info row as "1" or "0".
' Sheet rows and data rows are linked by the tree's EditClassName and the output row's
' ReportClassName; the class name is kept in a sheet column between showing and saving. Each time
' the page becomes active, PageAfterSelect disables F5 to F9 and ShowCurrentPageData rebuilds the
' sheet. On leaving, PageBeforeSelect runs PageSave, which runs PageCheck (form validation) and
' then SaveCurrentPageData; PageClose gives the parent the same path. Tab, Shift+Tab and
' Shift+Enter on the confirm button move focus back into the sheet at its first or last row.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Public Class frmHtsWordProcessorReportList

#Region "定数・内部構造体宣言"

    ''' <summary>
    ''' Column positions in shtList. The sheet indexer takes the column first and the row second, so
    ''' these values always go in the first argument.
    ''' </summary>
    Private Enum ListColumnIndex
        UseReport = 0
        ReportName = 1
        EditClassName = 2
    End Enum

#End Region

#Region "コントロール/フィールド宣言"

#End Region

#Region "プロパティ"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     自身の親フォームを取得します。 
    ''' </summary>
    ''' <value></value>
    ''' <returns>親フォーム</returns>
    ''' <remarks>
    ''' <para>作成情報：2012/10/15</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private ReadOnly Property ParentAsTreeInputBase3() As frmHtsTreeInputBase3
        Get
            ' DirectCast raises InvalidCastException unless the parent form is a
            ' frmHtsTreeInputBase3, and gives Nothing when the page has no parent form.
            Return DirectCast(ParentForm, frmHtsTreeInputBase3)
        End Get
    End Property

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     自身の親ワープロインプットフォームを取得します。 
    ''' </summary>
    ''' <value></value>
    ''' <returns>親フォーム</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private ReadOnly Property ParentAsWordProcessorInput() As frmHtsWordProcessorInput
        Get
            ' Casts the same ParentForm as the property above, so the page needs a parent that is
            ' both a frmHtsTreeInputBase3 and a frmHtsWordProcessorInput. Its InputData is read by
            ' ShowCurrentPageData and written by SaveCurrentPageData.
            Return DirectCast(ParentForm, frmHtsWordProcessorInput)
        End Get
    End Property

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     親フォームのユーザーコンテキストデータを取得する 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' <para>作成情報：2012/10/15</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected ReadOnly Property UserContext() As UserContextData
        Get
            ' Read through the parent on every access, with nothing cached. With no parent form,
            ' this access raises NullReferenceException instead of returning Nothing.
            Return ParentAsTreeInputBase3.UserContext
        End Get
    End Property

#End Region

#Region "イベントコントロール"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームロード時の処理 
    ''' </summary>
    ''' <param name="sender">イベントの呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    ''' <para>作成情報：2013/04/02</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' SetFixGuide reads UserContext through the parent cast, and there is no parent page
            ' host in the designer, so load work stops here at design time.
            If DesignMode Then
                Return
            End If

            ' Sheet setup runs once at load. The data itself is loaded each time the page becomes
            ' active, through PageAfterSelect.
            InitializeForm()

            SetFixGuide()

        Catch ex As Exception

            ' A failure during load is shown to the user and not rethrown, so the form still
            ' opens.
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     ボタン:確定（btnAfirmation）がクリックされた場合に発生します 
    ''' </summary>
    ''' <param name="sender">イベントの呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    ''' <para>作成情報：2013/04/02</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click

        Try

            ' IsLastPage comes from the base page. On the last page confirm closes the whole
            ' parent form, and on any other page it asks the parent to advance.
            If MyBase.IsLastPage Then
                ParentAsTreeInputBase3.CloseForm()
                Return

            Else
                ParentAsTreeInputBase3.MoveNextPage()
                Return

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     ボタン:確定（btnAfirmation）がキーダウンされた場合に発生します 
    ''' </summary>
    ''' <param name="sender">イベントの呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    ''' <para>作成情報：2013/04/02</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub btnAffirmation_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAffirmation.KeyDown

        Try

            ' KeyData includes modifiers, so plain Enter does not match. Only Shift+Enter moves
            ' into the sheet at its last row, the same move ProcessDialogKey makes for Shift+Tab.
            If e.KeyData = (Keys.Shift Or Keys.Enter) Then
                SetListActivePositionLast()

                ' Marking the key handled keeps it from being processed further by the button.
                e.Handled = True

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''    セルノーティファイイベントがが発生した時に呼ばれます
    ''' </summary>
    ''' <param name="sender">イベントの呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    ''' <para>作成情報：2012/07/09</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub shtList_CellNotify(ByVal sender As Object, ByVal e As CellNotifyEventArgs) Handles shtList.CellNotify
        Try

            ' The double negative means the block runs only when e.Name equals 11. It copies the
            ' active cell's current value into the notified cell, so the value is in the sheet
            ' before editing is stopped.
            If Not e.Name <> 11 Then
                shtList(e.Position.Column, e.Position.Row).Value = shtList.ActiveCell.Value

                'ImageEditorボタンで変更した場合、編集状態がOFFになることがあるため、上記でセットした値を焦らすため
                shtList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StopEdit)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

#End Region

#Region "初期化処理"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームの初期化処理
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub InitializeForm()
        ' シートの行の高さを統一する
        shtList.Rows.SetAllRowsHeight(shtList.Rows(0).Height)

        ' Enter moves focus and Tab moves between cells. ProcessDialogKey handles Tab while focus
        ' is on the confirm button, so keyboard travel loops from sheet to button and back to the
        ' sheet.
        shtList.Controller.IsFocusMoveOnEnter = True
        shtList.Controller.IsCellMoveOnTab = True
        shtList.Controller.IsMoveOnTab = True
        shtList.Controller.InitCell()
        ' Sets the ImageEditor edit type, whose value changes the CellNotify handler writes back
        ' and closes with StopEdit.
        shtList.EditType = EditType.ImageEditor

    End Sub

#End Region

#Region "画面制御"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     ファンクションキーの設定
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub SetFunctionKey()

        ' Runs from PageAfterSelect every time the page becomes active. It disables only F5 to F9
        ' and leaves the parent's other function keys as they are.
        ParentAsTreeInputBase3.SetF5KeyDisabled()
        ParentAsTreeInputBase3.SetF6KeyDisabled()
        ParentAsTreeInputBase3.SetF7KeyDisabled()
        ParentAsTreeInputBase3.SetF8KeyDisabled()
        ParentAsTreeInputBase3.SetF9KeyDisabled()

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     制御ガイドの設定
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/03/29</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub SetFixGuide()
        ' The guard covers a Nothing context and an empty form name. The guide is looked up by
        ' Me.Name, so the text shown depends on this form's name.
        If Not UserContext Is Nothing AndAlso Not String.IsNullOrEmpty(Me.Name) Then
            Dim koteiGuideData As HtsFixGuideData = New HtsFixGuideLogicGW().GetGuideData(UserContext, Me.Name)
            Me.lblKoteiGuide.Text = koteiGuideData.GetGuideinfo(Me.Name)
        End If

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     現在表示中のページにデータを表示する 
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub ShowCurrentPageData()
        ' Focus goes to the confirm button first. The end of this method moves it to the sheet's
        ' top row, so the button holds focus only while the rows are rebuilt.
        Me.SetActiveAffirmationButton()

        Dim outputInfoTable As HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfoDataTable
        outputInfoTable = ParentAsWordProcessorInput.InputData.HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfo

        Dim outputInfoRow As HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfoRow = Nothing

        Dim treeInfoTable As DataTable = ParentAsWordProcessorInput.InputData.WordProcessorInputTreeInfo
        Dim treeInfoCount As Integer = treeInfoTable.Rows.Count
        Dim treeInfoRow As DataRow

        Try
            ' Painting is switched off while rows are filled, and the Finally turns it back on
            ' even if a row raises an exception.
            shtList.Redraw = False

            ' 入力データ数分のシートの行数を登録する
            SetListRowCount(treeInfoCount)

            For rowLoopIndex As Integer = 0 To treeInfoCount - 1
                treeInfoRow = treeInfoTable.Rows(rowLoopIndex)
                Dim editClassName As String = NStr(treeInfoRow.Item("EditClassName"))

                ' The match is a case-sensitive String.Equals of the tree's class name against
                ' each ReportClassName. With duplicates, the first row in table order wins, which
                ' is the same row SaveCurrentPageData's First picks later.
                outputInfoRow = (From row In outputInfoTable
                                               Where editClassName.Equals(row.ReportClassName)).FirstOrDefault


                ' An unmatched row gets only the message text, and its UseReport and EditClassName
                ' cells are not written. Example: with three tree rows where the second has no
                ' output info, rows 0 and 2 show a tick and a name, while row 1 shows the message
                ' and is never saved.
                If outputInfoRow Is Nothing Then
                    'ツリーに対応するワープロ形式帳票出力情報がない場合はエラー
                    shtList(ListColumnIndex.ReportName, rowLoopIndex).Value =
                                                                        String.Format("ツリーに対応するワープロ形式帳表出力情報がありません。テーブルを確認してください。:{0}", editClassName)
                Else

                    ' The display text is the tree row's BeppyoBango and BeppyoName joined by a
                    ' single space.
                    shtList(ListColumnIndex.ReportName, rowLoopIndex).Value =
                        String.Format("{0} {1}", treeInfoRow.Item("BeppyoBango"), treeInfoRow.Item("BeppyoName"))

                    ' Only an OutputKbn of exactly "1" ticks the box; any other stored value shows
                    ' unticked.
                    shtList(ListColumnIndex.UseReport, rowLoopIndex).Value = Me.ConvertOutputKubunToCheckBoxEditorValue(outputInfoRow.OutputKbn)

                    shtList(ListColumnIndex.EditClassName, rowLoopIndex).Value = editClassName

                End If
            Next rowLoopIndex

        Finally
            shtList.Redraw = True
        End Try


        ' Clears only these local references; the tables stay in the parent's InputData.
        treeInfoTable = Nothing
        outputInfoTable = Nothing
        '' フォーカスをセット
        Me.ActiveControl = shtList

        ' Makes the UseReport cell of row 0 active and focuses the sheet, ready for the first
        ' tick.
        Me.SetListActivePositionTop()

    End Sub

#End Region

#Region "保存処理"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     現在表示中のページのデータを保存する 
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub SaveCurrentPageData()

        ' The result is ignored here because PageSave calls this method only after PageCheck's
        ' Validate has succeeded.
        Me.Validate()

        Dim outputInfoRow As HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfoRow

        For rowLoopIndex As Integer = 0 To shtList.MaxRows - 1

            ' ShowCurrentPageData fills this column only for rows that found matching output info,
            ' so a row with an empty cell has nothing to save and is skipped.
            If shtList(ListColumnIndex.EditClassName, rowLoopIndex).Value Is Nothing Then Continue For
            Dim editClassName As String = shtList(ListColumnIndex.EditClassName, rowLoopIndex).Value.ToString

            ' First, unlike FirstOrDefault, raises InvalidOperationException if the class name is
            ' no longer in the output table. That exception reaches PageBeforeSelect, which shows
            ' it and keeps the page.
            outputInfoRow = (From row In ParentAsWordProcessorInput.InputData.HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfo
                                               Where row.ReportClassName.Equals(editClassName)).First


            ' Every row that has a class name is rewritten, whether ticked or not, so a stored "2"
            ' loads unticked and is saved as "0". After the loop, AcceptChanges marks the rows
            ' Unchanged, so these edits no longer show as Modified in the DataSet.
            outputInfoRow.OutputKbn =
                Me.ConvertCheckBoxEditorValueToOutputKubun(shtList(ListColumnIndex.UseReport, rowLoopIndex).Value)

        Next rowLoopIndex

        '' 更新後に不要である情報を削除します
        ParentAsWordProcessorInput.InputData.HtsWordProcessorOutputInfoData.AcceptChanges()

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     出力区分("0", "1")をBoolean型に変換します 
    ''' </summary>
    ''' <param name="kubun">出力区分("0", "1")</param>
    ''' <returns>チェックされている（True）、されていない（False）</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Function ConvertOutputKubunToCheckBoxEditorValue(ByVal kubun As String) As Boolean
        ' Any value other than exactly "1" maps to False.
        If kubun = "1" Then
            Return True
        End If

        Return False

    End Function

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''    シートに設定されているイメージエディタの値を出力区分("0", "1")に変換します 
    ''' </summary>
    ''' <param name="cellValue">イメージエディタの値</param>
    ''' <returns>出力区分("0", "1")</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Function ConvertCheckBoxEditorValueToOutputKubun(ByVal cellValue As Object) As String
        ' NBool decides truth: a cell value it treats as true becomes "1", and every other value
        ' becomes "0".
        If NBool(cellValue) Then
            Return "1"
        End If

        Return "0"

    End Function

#End Region

#Region "シート操作"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     シートの行数を設定する 
    ''' </summary>
    ''' <param name="rowCount">シートの必要行数</param>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub SetListRowCount(ByVal rowCount As Integer)

        Try
            shtList.Redraw = False

            ' The row count follows the tree info count; a count of 0 leaves the sheet with no
            ' rows.
            shtList.MaxRows = rowCount

            shtList.Controller.InitCell()

            ' Formatting is copied only when there are two or more rows. Example: a rowCount of 4
            ' copies row 0's format to rows 1, 2 and 3.
            If shtList.MaxRows > 1 Then
                ' サンプル行をコピー可能な形式にする
                Dim row1Height As Integer = shtList.Rows(0).Height
                ' The range spans every column of row 0 only. DataTransferMode.Format copies
                ' formatting, not values, so no row 0 data spreads to other rows.
                Dim sampleRange As New Range(0, 0, shtList.Columns.Count - 1, 0, RangeStyle.Style)

                ' 2行目以降に書式をコピー
                For i As Integer = 1 To rowCount - 1
                    shtList.Copy(sampleRange, New Position(0, i), DataTransferMode.Format)
                    ' The copy may not carry the row height, so each copied row is given row 0's
                    ' height directly.
                    shtList.Rows(i).Height = row1Height
                Next

                ' 入力データ数分行の高さを設定する
                shtList.Rows.SetAllRowsHeight(shtList.Rows(0).Height)

            End If

        Finally
            shtList.Redraw = True
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     シートの先頭行をアクティブにする
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/11</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub SetListActivePositionTop()
        ' Column 0 is the UseReport column, so the cursor starts on the first tick box.
        shtList.ActivePosition = New Position(0, 0)
        shtList.Focus()
    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     シートの最終行をアクティブにする
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/11</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub SetListActivePositionLast()
        ' The last row index is MaxRows minus 1; this is the target for both Shift+Enter and
        ' Shift+Tab from the confirm button.
        shtList.ActivePosition = New Position(0, shtList.MaxRows - 1)
        shtList.Focus()
    End Sub

#End Region


#Region "継承元オーバーライドメソッド"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     このページが有効になった時の処理 
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        Try
            ' Function keys are set before the data is loaded, and an exception from either step
            ' is shown instead of being raised to the parent.
            Me.SetFunctionKey()

            Me.ShowCurrentPageData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     このページが無効になる前に行う必要のある処理 （現在のページが有効な為、次のページが表示される）
    ''' </summary>
    ''' <returns>「True：次のページに移動しない」「False：次のページに移動する」</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' If an exception is caught, the error is shown and True keeps the page, as a failed
        ' check does.
        Try
            ' PageSave returns True to keep this page and False to let the parent move on.
            Return Me.PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End Try

    End Function

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     ページ終了時のデータ保存をチェックする 
    ''' </summary>
    ''' <returns>True: NG False: OK</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/10</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' A failed check returns True before anything is saved, so the page stays and the data
        ' rows are untouched.
        If Me.PageCheck() Then
            Return True
        End If

        ' The save runs only after the check has passed.
        Me.SaveCurrentPageData()

        Return False

    End Function

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     入力内容をチェックします 
    ''' </summary>
    ''' <returns>不正があればTrue</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected Overrides Function PageCheck() As Boolean

        ' まず値の入力値チェックを行う
        If Not Me.Validate() Then
            ' Validate returns False when validation of the focused control is cancelled; that
            ' result is reported as a failed check.
            Return True
        End If

        Return False

    End Function

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     ダイアログキー(Enter etc..)が入力された時に発生します 
    ''' </summary>
    ''' <param name="keyData">キーコード</param>
    ''' <returns>処理したキーであればTrue</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' The wrap applies only when the sheet has rows and focus is on the confirm button; in
        ' every other case the key goes to the base handling.
        If 0 < shtList.MaxRows AndAlso Me.ActiveControl Is btnAffirmation Then
            If keyData = (Keys.Shift Or Keys.Tab) Then
                ' シートの最終行をアクティブにする
                SetListActivePositionLast()

                ' Returning True marks the key as handled, so the base form does not also move
                ' focus.
                Return True

            ElseIf keyData = Keys.Tab Then
                ' シートの先頭行をアクティブにする
                SetListActivePositionTop()

                Return True

            End If
        End If

        ' Keys not handled above, and all keys when the condition fails, get the default
        ' dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

#Region "その他パブリック関数"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     確定ボタンをフォーカスをあてる 
    ''' </summary>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Friend Sub SetActiveAffirmationButton()
        ' Select moves input focus to the confirm button.
        btnAffirmation.Select()
    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     ページ終了時のデータチェック、保存を行う
    ''' </summary>
    ''' <returns>True:NG False：成功</returns>
    ''' <remarks>
    ''' <para>作成情報：2013/04/08</para>
    ''' <para>更新情報：</para>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Friend Function PageClose() As Boolean
        ' The parent calls this to run the same check, save and error handling as leaving the
        ' page; True means the close should not go ahead.
        Return PageBeforeSelect()

    End Function

#End Region

End Class

' Drives the function-key commands of a shareholder detail sheet in which each entry spans two
' sheet rows. The commands insert, delete and copy entries, page the sheet, step an input guide,
' and open a shareholder citation dialog. Row-editing handlers first check the matching enabled
' flag on the function control. They hold isFunctionShoriKbn True while they work, renumber the
' entries, and most then call CalcBeppyoHtsB02. Pairs of enable and disable helpers find the
' control named "uclBaseFunction" on the parent form and set or clear key labels together with
' enabled flags. SetData loads the first M_HtsB02 row into the summary fields while IsSettingData
' is True.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Extension
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB02
    Inherits frmHtsTreePageBase

#Region " メンバー変数 "

    '' 入力ガイド表示

    ''セル選択状態（グレーアウト表示フラグ）

#End Region

#Region " 定数 "

#End Region

#Region " プロパティー "

#End Region

#Region "イベント処理"
    ''' <summary>
    ''' F7キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_F7KeyDown() Handles Me.F7KeyDown
        Try
            ' Exit Sub inside the Try still runs the Finally block, so isFunctionShoriKbn is reset
            ' to False even on this early exit.
            If Me.UclBaseFunction.F7Enabled = False Then
                Exit Sub
            End If
            ' The flag stays True through the insert and renumbering, and the Finally block clears
            ' it even when an exception is rethrown.
            Me.isFunctionShoriKbn = True

            ' Inserts a two-row block for one entry, and the returned row index becomes the active
            ' row at column 1.
            Dim nextRow As Integer = HtsCommon.InsertFlexibleRow(Me, Me.shtKabushikimMeisai, 2)
            ' 2行コピーする関係で全選択を外す
            Me.shtKabushikimMeisai.KeyAction(KeyAction.CellSelect)
            Me.shtKabushikimMeisai.ActivePosition = New Position(1, nextRow)

            '番号採番
            For i As Integer = 0 To Me.shtKabushikimMeisai.MaxRows - 1 Step 2
                ' Numbers only the first row of each two-row entry in column 0. Sheet row i gives
                ' entry i / 2 + 1, so rows 0, 2 and 4 read "1", "2" and "3"; the Double result
                ' prints without decimals because i is always even.
                Me.shtKabushikimMeisai(0, i).Text = (i / 2 + 1).ToString
            Next
        Catch ex As Pap05Exception
            ' Only Pap05Exception is caught and wrapped; other exception types pass through
            ' unwrapped, though the Finally block still runs.
            Throw New Pap05Exception("F7押下時の処理でエラーが発生しました。", ex)
        Finally
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_F8KeyDown() Handles Me.F8KeyDown
        Try
            If Me.UclBaseFunction.F8Enabled = False Then
                Exit Sub
            End If
            Me.isFunctionShoriKbn = True

            ' Removes a two-row entry through HtsCommon, passing 2 and 26. The renumbering loop
            ' that follows closes the gap left in column 0.
            HtsCommon.DeleteFlexibleRow(Me, Me.shtKabushikimMeisai, 2, 26)

            '番号採番
            For i As Integer = 0 To Me.shtKabushikimMeisai.MaxRows - 1 Step 2
                Me.shtKabushikimMeisai(0, i).Text = (i / 2 + 1).ToString
            Next

            ' Keeps whatever row is active after the deletion but moves the cursor back to column
            ' 1.
            Dim nextRow As Integer = Me.shtKabushikimMeisai.ActivePosition.Row
            Me.shtKabushikimMeisai.ActivePosition = New Position(1, nextRow)

            ' 金額再計算（小数部計算）
            Me.CalcBeppyoHtsB02()
        Catch ex As Pap05Exception
            Throw New Pap05Exception("F8押下時の処理でエラーが発生しました。", ex)
        Finally
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' SF9キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB02_SF9KeyDown() Handles Me.SF9KeyDown
        Try
            ' Calls PageSave before the dialog so that the ShinkokushoInputData handed to
            ' frmHtsKabunushiInyo carries the current screen edits. If the data or its HtsB02Data
            ' is Nothing after the dialog closes, the handler returns without reloading the
            ' screen.
            Dim inputData As New HtsShinkokushoInputDataHolder
            ' 株主引用
            ' インスタンス生成
            Dim form As New frmHtsKabunushiInyo
            ' 画面 データ保持
            Me.PageSave()
            ' コピー
            inputData.ShinkokushoInputData = Me.ShinkokushoInputData
            ' 表示
            FormController.Instance.ShowDialog(form, Me.TreeBase, inputData)

            ' データ設定
            If Me.ShinkokushoInputData Is Nothing OrElse Me.ShinkokushoInputData.HtsB02Data Is Nothing Then
                ' データがない場合他行コピーしない。
                Exit Sub
            End If
            '承認サイン先を設定
            Me.btnAffirmation.Focus()

            ' Reloads every field as a page selection, so the voting-count text state is set again
            ' as well. Focus then returns to the sheet and the amounts are recalculated.
            Me.SetData(True)
            Me.shtKabushikimMeisai.Select()

            ' 金額再計算（小数部計算）
            Me.CalcBeppyoHtsB02()
        Catch ex As Exception
            ' Unlike the row handlers, this one wraps every exception type, not only
            ' Pap05Exception.
            Throw New Pap05Exception("SF9押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region


#Region "入力ガイド"

    ''' <summary>
    ''' SF2キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB02_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Reads the SF2 enabled state through FunctionControler rather than UclBaseFunction.
            If FunctionControler.SF2Enabled = False Then
                Exit Sub
            End If

            '前進ボタンが押された場合
            If Me.shtKabushikimMeisai.ActivePosition.Column = 5 Then
                ' Pages the guide forward only while the active cell is in column 5; in any other
                ' column the key does nothing.
                Me.guiTsudukigara.PageScroll(True)
            End If

        Catch ex As Exception
            Throw New Pap05Exception("入力ガイドの案内前進でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB02_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If FunctionControler.SF3Enabled = False Then
                Exit Sub
            End If

            '後退ボタンが押された場合
            If Me.shtKabushikimMeisai.ActivePosition.Column = 5 Then
                ' Pages the guide backward under the same column 5 condition as SF2.
                Me.guiTsudukigara.PageScroll(False)
            End If

        Catch ex As Exception
            Throw New Pap05Exception("入力ガイドの案内後退でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "明細前進後退"
    ''' <summary>
    ''' SF6キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Me.UclBaseFunction.SF6Enabled = False Then
                Exit Sub
            End If

            ' Pages the detail sheet forward through its controller; unlike the row-editing
            ' handlers, this one does not set isFunctionShoriKbn.
            Me.shtKabushikimMeisai.Controller.PageScroll(True)
        Catch ex As Pap05Exception
            Throw New Pap05Exception("SF6押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' SF7キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Me.UclBaseFunction.SF7Enabled = False Then
                Exit Sub
            End If

            ' Pages the detail sheet backward; an exception other than Pap05Exception passes
            ' through unwrapped.
            Me.shtKabushikimMeisai.Controller.PageScroll(False)
        Catch ex As Pap05Exception
            Throw New Pap05Exception("SF7押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "行複写"
    ''' <summary>
    ''' SF8キー押下イベント.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            If Me.UclBaseFunction.SF8Enabled = False Then
                Exit Sub
            End If
            ' The copy runs unless the active row is 0, or the active cell is at column 10 of row
            ' 1, because there is no earlier entry to copy from.
            Me.isFunctionShoriKbn = True

            'アクティブセルが有効行の株主でない場合実行中止
            If Me.shtKabushikimMeisai.ActivePosition.Row <> 0 AndAlso _
               (Me.shtKabushikimMeisai.ActivePosition.Column <> 10 OrElse _
                Me.shtKabushikimMeisai.ActivePosition.Row <> 1) Then
                'コピー先の行を設定
                Dim addrowto As Integer
                Dim addrowfrom As Integer
                ' Column 10 is treated as sitting on the second row of an entry. For an active
                ' cell at (10, 5), the target starts at row 4 and the source at row 2.
                If Me.shtKabushikimMeisai.ActivePosition.Column = 10 Then
                    addrowto = Me.shtKabushikimMeisai.ActivePosition.Row - 1
                    addrowfrom = Me.shtKabushikimMeisai.ActivePosition.Row - 3
                Else
                    addrowto = Me.shtKabushikimMeisai.ActivePosition.Row
                    ' For any other column the active row is taken as the target's top row. For an
                    ' active cell at (1, 4), the target is row 4 and the source is row 2.
                    addrowfrom = Me.shtKabushikimMeisai.ActivePosition.Row - 2
                End If

                ' 2行コピーする関係で全選択を外す
                Me.shtKabushikimMeisai.KeyAction(KeyAction.CellSelect)
                ' Focus leaves the sheet and Redraw is turned off while the copy runs; the sheet
                ' gets focus back after the copy and growth steps.
                Me.AffermButton.Focus()
                Me.shtKabushikimMeisai.Redraw = False

                'コピー（2行分）
                Me.shtKabushikimMeisai.Copy(New Range(1, addrowfrom, 10, addrowfrom + 1), New Position(1, addrowto), DataTransferMode.Everything)
                ' 元の行が最後の1つ前だったらシートの行数を増やす
                If addrowto = Me.shtKabushikimMeisai.MaxRows - 2 Then
                    ' When the target is the last entry, the sheet grows by two rows. For example,
                    ' MaxRows 10 and a target at row 8 give MaxRows 12, and the new cells are then
                    ' initialised.
                    Me.shtKabushikimMeisai.MaxRows = addrowto + 4
                    Me.shtKabushikimMeisai.Controller.InitCell()
                    ' 欄外条項追加
                    Me.shtKabushikimMeisai.Copy(New Range(0, addrowto, Me.shtKabushikimMeisai.MaxColumns - 1, addrowto + 1), New Position(0, addrowto + 2), DataTransferMode.All)
                    ' The new rows take every column and format from the target entry, but the
                    ' height is copied only to the first new row. Column 0 is then overwritten
                    ' with the new entry number: a target at row 8 gives 8 / 2 + 2 = 6.
                    Me.shtKabushikimMeisai.Rows(addrowto + 2).Height = Me.shtKabushikimMeisai.Rows(addrowto).Height
                    ' ソース側の欄外コピーの為、名称*が拡張テキストボックスで入力される
                    Me.shtKabushikimMeisai(0, addrowto + 2).Text = (addrowto / 2 + 2).ToString
                End If
                Me.shtKabushikimMeisai.Focus()
                Me.shtKabushikimMeisai.KeyAction(KeyAction.CellSelect)

                ' 金額再計算（小数部計算）
                Me.CalcBeppyoHtsB02()

                ' Moves to column 1 of the next entry. That entry exists even at the end of the
                ' sheet because of the growth step, and repainting resumes afterwards.
                Me.shtKabushikimMeisai.ActivePosition = New Position(1, addrowto + 2)
                Me.shtKabushikimMeisai.Redraw = True
            End If
        Catch ex As Pap05Exception
            Throw New Pap05Exception("SF8押下時の処理でエラーが発生しました。", ex)
        Finally
            ' Clears the processing flag on every path, including when no copy happens.
            Me.isFunctionShoriKbn = False
        End Try
    End Sub
#End Region

#Region "ファンクションボタン"
    ''' <summary>
    ''' ファンクションボタン 有効化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButton(ByVal sender As Object)
        Try
            Dim ownerControl As Control = Nothing
            ' The control is looked up by name on the parent form and cast; the cast fails if a
            ' control with that name has a different type.
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            ' A sender that is not a Control leaves every key unchanged.
            If TypeOf sender Is Control = True Then
                ownerControl = CType(sender, Control)
            Else
                Exit Sub
            End If
            'ファンクションキー有効化
            uclBaseFunction.F6Enabled = True
            ' Enables F6 to F8 and SF6 to SF8 together, then labels them add row, insert row,
            ' delete row, detail forward, detail backward and copy row; the handlers above check
            ' these same flags.
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.SF6Enabled = True
            uclBaseFunction.SF7Enabled = True
            uclBaseFunction.SF8Enabled = True

            'ファンクションボタン先設定
            uclBaseFunction.F6KeyText = "行追加"
            uclBaseFunction.F7KeyText = "行挿入"
            uclBaseFunction.F8KeyText = "行削除"
            uclBaseFunction.SF6KeyText = "明細前進"
            uclBaseFunction.SF7KeyText = "明細後退"
            uclBaseFunction.SF8KeyText = "行複写"

        Catch ex As Exception
            ' Failures are shown in a message box and not rethrown, unlike the key handlers.
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションボタン　無効化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionButton(ByVal sender As Object)
        Dim ownerControl As Control
        ' Unlike the enable helper, this one has no Try block, so a failed lookup or cast
        ' propagates to the caller.
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        If TypeOf sender Is Control = True Then
            ownerControl = CType(sender, Control)
            'ファンクションキー無効化
            With uclBaseFunction
                ' Clears the labels and disables the same six keys that EstablishFunctionButton
                ' turns on, so the F7, F8 and SF6 to SF8 handlers exit at their enabled checks.
                .F6KeyText = ""
                .F7KeyText = ""
                .F8KeyText = ""
                .SF6KeyText = ""
                .SF7KeyText = ""
                .SF8KeyText = ""
                .F6Enabled = False
                .F7Enabled = False
                .F8Enabled = False
                .SF6Enabled = False
                .SF7Enabled = False
                .SF8Enabled = False
            End With
        End If
    End Sub

    ''' <summary>
    ''' (内容表示・株主引用) ファンクションボタン 有効化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionKabunushiButton()
        Try
            ' Only SF9 is turned on here, labelled with SF9Text.
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            'ファンクションキー有効化
            uclBaseFunction.SF9Enabled = True
            'ファンクションボタン先設定
            uclBaseFunction.SF9KeyText = SF9Text

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary> (内容表示・株主引用) ファンクションボタン 無効化 </summary>
    Private Sub CancellationFunctionKabunushiButton()

        Dim uclBaseFunction As JalnorexFunctionControl
        Try
            ' Clears the SF9 label and disables the key inside a Try, and reports any failure in a
            ' message box.
            uclBaseFunction = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            'ファンクションキー無効化
            With uclBaseFunction
                .SF9KeyText = ""
                .SF9Enabled = False
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "入力ガイドイベント"
    ''' <summary> ファンクションボタン（入力ガイド）有効化 </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButtonGuide(ByVal sender As Object)
        Try
            Dim ownerControl As Control
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            ' A sender that is not a Control exits before SF2 and SF3 are enabled or the guide is
            ' shown.
            If TypeOf sender Is Control = True Then
                ownerControl = CType(sender, Control)
            Else
                Exit Sub
            End If
            ' Enables SF2 and SF3 with forward and backward labels. The active cell's IME is then
            ' disabled and the relationship guide is shown for that cell.
            With uclBaseFunction
                .SF2Enabled = True
                .SF3Enabled = True

                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
            End With
            'グレーアウトしないセルのIMEを無効に
            Me.shtKabushikimMeisai.ActiveCell.ImeMode = ImeMode.Disable
            '入力ガイド表示
            Me.ShowGuidTsudukigara()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>ファンクションボタン（入力ガイド）無効化</summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionButtonGuide(ByVal sender As Object)
        Dim ownerControl As Control
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        If TypeOf sender Is Control = True Then
            ownerControl = CType(sender, Control)

            'ファンクションキー無効化
            With uclBaseFunction
                ' Clears and disables only SF2 and SF3, so the guide paging handlers stop at their
                ' FunctionControler checks.
                .SF2KeyText = ""
                .SF3KeyText = ""
                .SF2Enabled = False
                .SF3Enabled = False
            End With
        End If

    End Sub

#End Region

#Region "上書き切替"
    ''' <summary>
    ''' (上書切替) ファンクションボタン 有効化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionUwagakiButton()
        Try
            ' Enables F5 with the overwrite-toggle label; failures are reported in a message box.
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            'ファンクションキー有効化
            uclBaseFunction.F5Enabled = True
            'ファンクションボタン先設定
            uclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary> (上書切替) ファンクションボタン 無効化 </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionUwagakiButton(ByVal sender As Object)
        Dim ownerControl As Control
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        If TypeOf sender Is Control = True Then
            ownerControl = CType(sender, Control)
            'ファンクションキー無効化
            With uclBaseFunction
                ' Clears the F5 label and disables the key, but only when the sender is a Control.
                .F5KeyText = ""
                .F5Enabled = False
            End With
        End If
    End Sub
#End Region

#Region " 入力ガイド表示用 "

    ''' <summary>
    ''' 入力ガイド（株主名）表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowGuidTsudukigara()
        ' The position is captured first so that the guide receives both the target sheet and the
        ' cell where a chosen entry belongs.
        Dim activePosition As Position = Me.shtKabushikimMeisai.ActivePosition

        '入力ガイドに渡すデータ
        Dim guideResultData As New GuideResultData()

        ' 表示データ設定
        guideResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                        Me.ShinkokushoInputData.CmmKomokuGuideData, _
                                        HtsGuideObserver.KomokuGuideShurui.Tsuzukigara)

        ' ガイドにアクティブ位置を渡す
        ' ワークシート反映
        Me.guiTsudukigara.TargetWorkSheet = Me.shtKabushikimMeisai
        ' ポジション反映
        Me.guiTsudukigara.TargetWorkSheetPosition = activePosition

        '入力ガイド表示
        Me.guiTsudukigaraObserver.ShowGuide(guideResultData)


    End Sub

#End Region

#Region " 画面データ設定 "

    ''' <summary>
    ''' 画面データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' IsSettingData is True while both setters load values, marking these changes as coming
        ' from code rather than from the user.
        Me.IsSettingData = True
        ' ページからのデータ
        Me.SetDataB02x(isPageSelect)
        ' The summary fields load before the detail rows, and both setters receive the same
        ' isPageSelect flag.
        Me.SetDataB02Meisaix(isPageSelect)
        Me.IsSettingData = False
    End Sub

    ''' <summary>
    ''' 判定データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB02x(ByVal isPageSelect As Boolean)

        ' Only the first M_HtsB02 row is read; when the table is empty, every summary field keeps
        ' its current content.
        If 0 < Me.ShinkokushoInputData.HtsB02Data.M_HtsB02.Count Then

            Dim row As HtsB02Data.M_HtsB02Row = Me.ShinkokushoInputData.HtsB02Data.M_HtsB02(0)

            HtsCommon.SetNValue(Me.txtKimatsuKabushikiSuUchi, row.NKimatsuKabushikiSuUchi)
            HtsCommon.SetNValue(Me.txtKimatsuKabushikiSu, row.NKimatsuKabushikiSu)
            HtsCommon.SetNValue(Me.cboKimatsuKabushikiTani, row.NKimatsuKabushikiTani)
            ' While grayOutflg is set, these other-shareholder and specific-family ratio fields
            ' are skipped and keep what they already show.
            If Not grayOutflg Then
                HtsCommon.SetNValue(Me.txtJoi1JuniKabusikisu1, row.NSonotaKabunushiKabusikiSu)
                HtsCommon.SetNValue(Me.txtJoi1JuniKabusikisu2, row.NSonotaKabunushiKabusikiSuTani)
                HtsCommon.SetNValue(Me.txtTokuteiDozokuKabushikiHanteiRate, row.NTokuteiHanteiRateKabushikiSu)
                HtsCommon.SetNValue(Me.txtJoi1JuniGiketsusu, row.NSonotaKabunushiGiketsukenSu)
                HtsCommon.SetNValue(Me.txtTokuteiDozokuGiketsukenHanteiRate, row.NTokuteiHanteiRateGiketsukenSu)
                HtsCommon.SetNValue(Me.txt21ShainGokeiNinzu, row.NSonotaKabunushiDozokuTotalMax)
                HtsCommon.SetNValue(Me.txtTokuteiDozokuShainHanteiRate, row.NTokuteiHanteiRateShainSu)
                HtsCommon.SetNValue(Me.txtTokuteiDozokuKaishaHanteiRate, row.NTokuteiHanteiRate)
            End If
            HtsCommon.SetNValue(Me.txtJoi3JuniKabusikisu1, row.NKabunushiShusshikin)
            HtsCommon.SetNValue(Me.txtJoi3JuniKabusikisu2, row.NKabunushiShusshikinTani)
            HtsCommon.SetNValue(Me.txtDozokuKabushikiHanteiRate, row.NDozokuHanteiRateKabushikiSu)
            HtsCommon.SetNValue(Me.txtKimatuGiketsuSosu1, row.NKimatsuGiketsukenSuUchi)
            HtsCommon.SetNValue(Me.txtKimatuGiketsuSosu2, row.NKimatsuGiketukenSu)
            HtsCommon.SetNValue(Me.txtJoi3JuniGiketsusu, row.NKabunushiGiketsukenSu)
            ' The overwrite state of this field comes from KabunushiGiketsukenSuKbn, so a
            ' user-overwritten value stays marked as overwritten.
            Me.txtJoi3JuniGiketsusu.IsOverWrite = row.KabunushiGiketsukenSuKbn
            HtsCommon.SetNValue(Me.txtDozokuGiketsukenHanteiRate, row.NDozokuHanteiRateGiketsukenSu)
            HtsCommon.SetNValue(Me.txtKimatuShainSosu, row.NKimatsuShainSuTotal)
            HtsCommon.SetNValue(Me.txtShain3ninIkaGokeiNinzu, row.NShainDozokuTotalMax)
            HtsCommon.SetNValue(Me.txtDozokuShainHanteiRate, row.NDozokuHanteiRateShainSu)
            HtsCommon.SetNValue(Me.txtHanteiResult, row.NHanteiResult)
            HtsCommon.SetNValue(Me.txtDozokuKaishaHanteiRate, row.NDozokuHanteiRate)
            If Not grayOutflg Then
                '1.その他の株主・・・議決権行使の態様（グレー背景セルは上書き保存の場合は数値のまま）
                If isPageSelect Then
                    ' The text state is chosen only on page selection: Input when
                    ' SonotaKabunushiGiketsukenSuKbn is True, and Real otherwise. In both cases
                    ' the value is then written again after the state is set.
                    Dim data = row.SonotaKabunushiGiketsukenSuKbn
                    If data Then
                        '数値すでに設定済み
                        UIUtil.SetResultTextState(Me.txtJoi1JuniGiketsusu, UIUtil.TextState.Input)
                    Else
                        UIUtil.SetResultTextState(Me.txtJoi1JuniGiketsusu, UIUtil.TextState.Real)
                    End If
                End If
                HtsCommon.SetNValue(Me.txtJoi1JuniGiketsusu, row.NSonotaKabunushiGiketsukenSu)
            End If

            '○判定結果
            If row.IsHanteiResultNull Then
                ' A null result clears the field, replacing whatever the SetNValue call above
                ' wrote there.
                Me.txtHanteiResult.Clear()
            Else
                ' The code is turned into a label: "0" becomes 特定同族会社, "1" becomes 同族会社, and any
                ' other value, including an empty string, becomes 非同族会社.
                Select Case row.HanteiResult
                    Case "0"        '○判定結果："0"の場合
                        Me.txtHanteiResult.Text = "特定同族会社"
                    Case "1"        '○判定結果："1"の場合
                        Me.txtHanteiResult.Text = "同族会社"
                    Case Else       '○判定結果："0"、"1"以外の場合
                        Me.txtHanteiResult.Text = "非同族会社"
                End Select
            End If
        End If


    End Sub

#End Region


End Class

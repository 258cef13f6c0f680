' Handles the function keys and the recalculate button on a form with two sheets, shtKasan and
' shtGensan. The function-key handlers check an enabled flag on FunctionControler, then act only
' on whichever of the two sheets has focus. Inserting a blank row is bracketed by
' isFunctionShoriKbn and is followed by a recalculation. The recalculate button reads the screen
' into ShinkokushoInputData, runs the calculation and writes the results back through SetData,
' which raises IsSettingData while it fills the screen.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Hts.Data2025
Imports Common2.UI
Imports Infragistics.Win
Imports Gsk.UI.ServiceGateway

''' <summary>
''' 別表第四(一)に関する事項
''' </summary>
Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

    ' 機能処理区分

#Region "保守領域 --------------------------------------------------------------------------------------------------------------------"

#End Region
#Region "機能ボタン --------------------------------------------------------------------------------------------------------------------"
    ''' <summary>
    ''' 「SF3：行削除」ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB04_SF3KeyDown() Handles Me.SF3KeyDown

        Try
            ' Every function-key handler returns at once when FunctionControler reports its key as
            ' disabled, so a disabled key does nothing.
            If Not FunctionControler.SF3Enabled Then
                '「SF3：行削除」ボタンの制御
                Exit Sub
            End If

            ' Only the two sheets react, and any other focused control falls into the empty Case
            ' Else. If no control has focus, reading Name throws, and the Catch shows the error.
            Select Case Me.ActiveControl.Name
                Case shtKasan.Name
                    'アクティブコントロールが「shtKasan」のとき、「KasanItemGuide」で実行
                    KasanItemGuide.PageScroll(False)
                Case shtGensan.Name
                    '　アクティブコントロールが「shtGensan」のとき、「GensanItemGuide」で実行
                    GensanItemGuide.PageScroll(False)
                Case Else
            End Select


        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' 「SF6：前ページ」ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB04_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            '「SF6：前ページ」ボタンの制御
            If Not FunctionControler.SF6Enabled Then
                Exit Sub
            End If

            ' PageScroll(True) moves the focused sheet back a page, while SF7 passes False to move
            ' it forward.
            Select Case Me.ActiveControl.Name
                Case shtKasan.Name
                    'アクティブコントロールが「shtKasan」のとき、前ページへ移動
                    shtKasan.Controller.PageScroll(True)

                Case shtGensan.Name
                    '　アクティブコントロールが「shtGensan」のとき、前ページへ移動
                    shtGensan.Controller.PageScroll(True)

                Case Else
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' 「SF7：次ページ」ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB04_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            '「SF7：次ページ」ボタンの制御
            If Not FunctionControler.SF7Enabled Then
                Exit Sub
            End If

            Select Case Me.ActiveControl.Name
                Case shtKasan.Name
                    'アクティブコントロールが「shtKasan」のとき、次ページへ移動
                    shtKasan.Controller.PageScroll(False)

                Case shtGensan.Name
                    '　アクティブコントロールが「shtGensan」のとき、次ページへ移動
                    shtGensan.Controller.PageScroll(False)

                Case Else
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' 「SF8：空行挿入」ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB04_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            '「SF8：空行挿入」ボタンの制御
            If Not FunctionControler.SF8Enabled Then
                Exit Sub
            End If
            ' The flag is raised before the row copy and cleared in Finally, so it is reset even
            ' when the copy or the recalculation throws.
            Me.isFunctionShoriKbn = True    '機能処理区分

            Dim ret As Integer

            ' 指定位置に空行の挿入
            Select Case Me.ActiveControl.Name
                Case shtKasan.Name
                    ' A return of -1 means no row is marked or focused. Position takes the column
                    ' first and the row second, so for ret = 5 the flag is written to hidden
                    ' column 7 of row 4 and the cursor moves to column 0 of row 5.
                    ret = CopyFlexibleRow(Me, shtKasan, 1)
                    If (ret > -1) Then
                        '追加フラグ(非表示列)に追加行（削除フラグ行）を設定
                        SetNValue(Me.shtKasan, New Position(7, ret - 1), False)
                        Me.shtKasan.ActivePosition = New Position(0, ret)
                    End If

                Case shtGensan.Name
                    ret = CopyFlexibleRow(Me, shtGensan, 1)
                    If (ret > -1) Then
                        '追加フラグ(非表示列)に追加行（削除フラグ行）を設定
                        SetNValue(Me.shtGensan, New Position(7, ret - 1), False)
                        Me.shtGensan.ActivePosition = New Position(0, ret)
                    End If

                Case Else
            End Select

            ' The totals are recalculated after the Select in every case, even when no row was
            ' inserted or the focus was on neither sheet.
            Call CalcBeppyoHtsB04x01()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
            Me.isFunctionShoriKbn = False   '機能処理区分
        End Try
    End Sub

#End Region

#Region "イベントハンドラ --------------------------------------------------------------------------------------------------------------------"
    ''' <summary>
    ''' 計算ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnReCalc_Click(sender As Object, e As EventArgs) Handles btnReCalc.Click
        ' The dialog is created outside the Try so that Finally can always dispose it, which
        ' closes the wait message even after an error.
        Dim dlg As New JalnorexProgressDialog
        Try
            dlg.Title = "処理中"
            dlg.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            dlg.UseWaitMessage = True
            dlg.Show()

            ' Without input data nothing is computed, and the dialog simply closes. Otherwise the
            ' order matters: GetData(True) gathers the screen into the input data, the calculation
            ' updates it, and SetData(True) shows the results. Swapping these steps would either
            ' compute on stale values or display old figures.
            If Not ShinkokushoInputData Is Nothing Then
                ' 表示データの設定
                Call GetData(True)
                ' 金額計算を行う.
                CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                ' 値のセット
                Call SetData(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
            dlg.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Overloads Sub SetData(ByVal isPageSelect As Boolean)
        ' IsSettingData stays True while the three writers fill the screen: first the main
        ' figures, then the shtKasan rows, then the Genzan rows.
        Me.IsSettingData = True
        Call SetDataB04x(isPageSelect)
        Call SetDataB04xKasanMeisai(isPageSelect)
        Call SetDataB04xGenzanMeisai(isPageSelect)

        Me.IsSettingData = False
    End Sub

#End Region
End Class

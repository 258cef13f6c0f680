' Manages a tax-schedule page with two grids (dgdToukiMeisai and dgdZenkiMeisai), paired amount
' boxes and a pair of date boxes. On entry, PageAfterSelect recalculates the whole return and then
' fills the controls through SetData. While SetData runs, IsSettingData is on so that the
' LeaveCell handlers skip recalculation. While the user edits, the Validated and LeaveCell
' handlers call CalcBeppyoHtsC06x05x02x04 only when a control reports Modified, and then clear
' that flag. The KeyDown handlers route Enter and Tab through each grid and across to the other
' grid. On leaving, PageBeforeSelect flushes pending grid edits, runs PageCheck, and saves only
' when the check passes.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Partial Public Class frmHtsC06x05x02x04
    Inherits frmHtsTreePageBase

#Region "プロパティ"
    ''' <summary>
    ''' 申告書データを提供します。
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType converts HtsData to HtsShinkokushoInputData; if HtsData holds another type
            ' this throws, and if it is Nothing this yields Nothing, which PageAfterSelect tests
            ' for.
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property
#End Region

#Region "イベント処理"
    ''' <summary>
    '''   フォームロード処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Private Sub frmHtsC06x05x02x04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both grids get identical navigation settings so that their KeyDown handlers can treat
        ' them alike; a failure here is shown as a message rather than stopping the load.
        Try
            '東期事業自エンターキーフォーカス移動無効
            Me.dgdToukiMeisai.Controller.IsFocusMoveOnEnter = False
            '東期事業自タブキーセル移動有効
            Me.dgdToukiMeisai.Controller.IsCellMoveOnTab = True
            '東期事業自タブキー条件付セル移動無効
            Me.dgdToukiMeisai.Controller.IsMoveOnTab = False
            'セル選択
            Me.dgdToukiMeisai.Controller.InitCell()

            '前期事業自エンターキーフォーカス移動無効
            Me.dgdZenkiMeisai.Controller.IsFocusMoveOnEnter = False
            '前期事業自タブキーセル移動有効
            Me.dgdZenkiMeisai.Controller.IsCellMoveOnTab = True
            '前期事業自タブキー条件付セル移動無効
            Me.dgdZenkiMeisai.Controller.IsMoveOnTab = False
            'セル選択
            Me.dgdZenkiMeisai.Controller.InitCell()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ショートキーが押された時のイベント
    ''' </summary>
    ''' <param name="keyData">キーデータ</param>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Keys.LButton (1) Or Keys.Back (8) equals Keys.Tab (9), so together with Shift this
        ' matches Shift+Tab pressed while btnAffirmation has focus.
        If "btnAffirmation" = Me.ActiveControl.Name AndAlso keyData = (Keys.LButton Or Keys.Back Or Keys.Shift) Then
            'シフトタブが押された時
            '所得金額にフォーカスを移動する
            Me.dgdZenkiMeisai.ActivePosition = New MPosition(0, 7, 9)
            Me.dgdZenkiMeisai.Focus()
            ' Returning True consumes the key, so the base class does not move focus a second
            ' time.
            Return True
        End If

        '上位クラスのキー操作を継承する
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' 東期の事業自=>事業先の事業自へのキー移動する。
    ''' </summary>
    Private Sub dgdToukiMeisai_KeyDown(sender As Object, e As KeyEventArgs) Handles dgdToukiMeisai.KeyDown
        ' Enter and Tab both step through the grid vertically: Up with Shift, Down without. Two
        ' corner cells leave the grid instead. Pressing forward at (0, 7, 9) exits forward, and
        ' pressing Shift at (0, 0, 0) exits backward. For example, Tab at (0, 3, 4) only runs
        ' KeyAction Down.
        Try
            'Enterキークリックの場合
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                ' With Ctrl held, the handler returns without setting Handled, so the grid's own
                ' handling of the key applies.
                If e.Control Then
                    Exit Sub
                End If

                If dgdToukiMeisai.ActivePosition.MRow = 0 Then
                    If dgdToukiMeisai.ActivePosition.Column = 7 Then
                        ' All three coordinates must match; for example, (0, 7, 8) does not exit
                        ' and falls through to KeyAction Down.
                        If dgdToukiMeisai.ActivePosition.Row = 9 And e.Shift = False Then
                            'すべての項目が入力されたあとにTabが押された時
                            '文字列の初期位置にフォーカスを移動する

                            '仮決算の事業自にフォーカスを移動する
                            Me.SelectNextControl(Me.dgdToukiMeisai, True, True, True, True)

                            ' After the forward focus move, dgdZenkiMeisai is restarted at its
                            ' first cell. This mirrors the backward move in
                            ' dgdZenkiMeisai_KeyDown, which puts this grid on its last cell.
                            Me.dgdZenkiMeisai.ActivePosition = New MPosition(0, 0, 0)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If

                If dgdToukiMeisai.ActivePosition.MRow = 0 Then
                    If dgdToukiMeisai.ActivePosition.Column = 0 Then
                        If dgdToukiMeisai.ActivePosition.Row = 0 And e.Shift = True Then
                            'シフトタブが押された時
                            '前の項目にフォーカスを移動する
                            Me.SelectNextControl(Me.dgdToukiMeisai, False, True, True, True)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If

                ' Shift chooses the direction, so Shift+Enter and Shift+Tab both move up.
                If e.Shift = True Then
                    Me.dgdToukiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Up)
                Else
                    Me.dgdToukiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)
                End If

                ' Setting Handled stops the grid from also applying its own Enter or Tab movement
                ' after KeyAction.
                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前期の事業自=>事業先の事業自へのキー移動する。
    ''' </summary>
    Private Sub dgdZenkiMeisai_KeyDown(sender As Object, e As KeyEventArgs) Handles dgdZenkiMeisai.KeyDown
        ' Follows the same pattern as dgdToukiMeisai_KeyDown, except that there is no Ctrl check,
        ' so Ctrl+Enter and Ctrl+Tab also navigate. The forward exit at (0, 7, 9) also leaves the
        ' other grid's position unchanged.
        Try
            'Enterキークリックの場合
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                If dgdZenkiMeisai.ActivePosition.MRow = 0 Then
                    If dgdZenkiMeisai.ActivePosition.Column = 7 Then
                        If dgdZenkiMeisai.ActivePosition.Row = 9 And e.Shift = False Then
                            'すべての項目が入力されたあとにTabが押された時
                            '文字列の初期位置にフォーカスを移動する
                            Me.SelectNextControl(Me.dgdZenkiMeisai, True, True, True, True)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If

                If dgdZenkiMeisai.ActivePosition.MRow = 0 Then
                    If dgdZenkiMeisai.ActivePosition.Column = 0 Then
                        If dgdZenkiMeisai.ActivePosition.Row = 0 And e.Shift = True Then
                            'シフトタブが押された時
                            '仮決算の事業自にフォーカスを移動する
                            Me.SelectNextControl(Me.dgdZenkiMeisai, False, True, True, True)

                            '東期の事業自にフォーカスを移動する
                            Me.dgdToukiMeisai.ActivePosition = New MPosition(0, 7, 9)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If

                If e.Shift = True Then
                    Me.dgdZenkiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Up)
                Else
                    Me.dgdZenkiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)
                End If

                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving txtZenkiShasaiGaku by Tab or by click or touch resets dgdToukiMeisai to its first
    ''' cell. Unlike the other handlers, a failure here is wrapped in a Pap05Exception and rethrown
    ''' instead of being shown.
    ''' </summary>
    Private Sub txtZenkiShasaiGaku_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtZenkiShasaiGaku.KeyExit
        Try
            If e.Key = ExitKeys.Tab OrElse e.Key = ExitKeys.ClickOrTouched Then
                Me.dgdToukiMeisai.ActivePosition = New MPosition(0, 0, 0)
            End If
        Catch ex As Exception
            Throw New Pap05Exception("配偶者控除額キー移動処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "データ検証処理"
    ''' <summary>
    '''   データ検証イベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Private Sub txtToukiShisanChoboGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToukiShisanChoboGaku.Validated
        ' Recalculates only when the box was edited. Modified is cleared only after
        ' CalcBeppyoHtsC06x05x02x04 returns, so a failed calculation leaves it set and the next
        ' validation tries again.
        Try
            If Me.txtToukiShisanChoboGaku.Modified Then
                CalcBeppyoHtsC06x05x02x04()
                Me.txtToukiShisanChoboGaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''   データ検証イベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Private Sub txtZenkiShisanChoboGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZenkiShisanChoboGaku.Validated
        ' Behaves like the handler above, for txtZenkiShisanChoboGaku.
        Try
            If Me.txtZenkiShisanChoboGaku.Modified Then
                CalcBeppyoHtsC06x05x02x04()
                Me.txtZenkiShisanChoboGaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Behaves like the handler above, for txtToukiShasaiGaku.
    ''' </summary>
    Private Sub txtToukiShasaiGaku_Validated(sender As Object, e As EventArgs) Handles txtToukiShasaiGaku.Validated
        Try
            If Me.txtToukiShasaiGaku.Modified Then
                CalcBeppyoHtsC06x05x02x04()
                Me.txtToukiShasaiGaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Behaves like the handler above, for txtZenkiShasaiGaku.
    ''' </summary>
    Private Sub txtZenkiShasaiGaku_Validated(sender As Object, e As EventArgs) Handles txtZenkiShasaiGaku.Validated
        Try
            If Me.txtZenkiShasaiGaku.Modified Then
                CalcBeppyoHtsC06x05x02x04()
                Me.txtZenkiShasaiGaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''   東期本店等所在地が選択された時のイベント
    ''' </summary>
    Private Sub dgdToukiMeisai_LeaveCell(sender As Object, e As MLeaveCellEventArgs) Handles dgdToukiMeisai.LeaveCell
        ' Reads the column from ActivePosition rather than from e, and never reads sender. This
        ' lets PageBeforeSelect call it with Nothing arguments. Nothing runs while SetData is
        ' writing values (IsSettingData).
        Try
            If Me.IsSettingData = True Then
                Exit Sub
            End If

            With dgdToukiMeisai
                Select Case .ActivePosition.Column
                    ' Only these columns trigger recalculation; leaving a cell in column 0 or
                    ' column 4 never does.
                    Case 1, 2, 3, 5, 6, 7
                        'データ条件がすべて満たされていない場合、以降の処理を行わない。
                        If .Redraw = False Then
                            Exit Sub
                        End If

                        If .Modified Then
                            'データ検証後再計算処理が行えない場合
                            '金額計算前に消費税率を計算後、金額計算を行う。
                            CalcBeppyoHtsC06x05x02x04()
                            .Modified = False
                        End If

                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''   東期本店等所在地が選択された時のイベント
    ''' </summary>
    Private Sub dgdZenkiMeisai_LeaveCell(sender As Object, e As MLeaveCellEventArgs) Handles dgdZenkiMeisai.LeaveCell
        ' Behaves like dgdToukiMeisai_LeaveCell, for dgdZenkiMeisai, with the same columns, flag
        ' checks and Modified reset.
        Try
            If Me.IsSettingData = True Then
                Exit Sub
            End If

            With dgdZenkiMeisai
                Select Case .ActivePosition.Column
                    Case 1, 2, 3, 5, 6, 7

                        'データ条件がすべて満たされていない場合、以降の処理を行わない。
                        If .Redraw = False Then
                            Exit Sub
                        End If

                        If .Modified Then
                            'データ検証後再計算処理が行えない場合
                            '金額計算前に消費税率を計算後、金額計算を行う。
                            CalcBeppyoHtsC06x05x02x04()
                            .Modified = False
                        End If

                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "制御処理"

#Region "ページの前処理・後処理"
    ''' <summary>
    '''   ページ遷移前処理を実行します。
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            'セル入力中か確認する
            Me.dgdToukiMeisai_LeaveCell(Nothing, Nothing)
            Me.dgdZenkiMeisai_LeaveCell(Nothing, Nothing)

            'ページチェックを行う
            If Me.PageCheck() Then
                Return True
            End If

            ' ページデータの保存
            '（エラーがなければ、入力データでHTSのデータを更新）
            Me.PageSave()

            ' F9 stays disabled after leaving the page; PageAfterSelect enables it again on the
            ' next entry.
            Me.SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    '''   ページ遷移後処理を実行します。
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            '申告書作成シナリオがNothing、または申告第表デ-タが0件の場合
            If Me.ShinkokushoInputData IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsC06x05x02x04Data IsNot Nothing AndAlso 0 < Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Count Then
                Call HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)
                Call SetData()
            End If
            ' F9 is enabled even when no data was loaded, but not when an exception occurred
            ' above.
            Me.SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ページチェック・ページ保存"
    ''' <summary>
    '''   ページチェックを実行します。
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        '上位クラスのチェックを行う
        If MyBase.PageCheck() = True Then
            ' True means an error; the base class checks run first, and any failure there ends the
            ' check.
            Return True
        End If

        Dim WariMsg As MessageInfoData = New MessageInfoData
        Dim FwkMsgInformation As FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW

        ' The date error text is fetched on every call, even when the dates turn out to be valid.
        WariMsg = FwkMsgInformation.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")

        'アラームコントロール
        Dim ResultCheck As Boolean = False
        'アラームをクリア
        Me.txtZenkiJigyoNendoDateFrom.ClearError()
        Me.txtZenkiJigyoNendoDateTo.ClearError()

        'From・ToがNOT NULLならアラームフラグをセット
        If txtZenkiJigyoNendoDateFrom.DBValue Is DBNull.Value AndAlso
           txtZenkiJigyoNendoDateTo.DBValue Is DBNull.Value Then
            ' Both dates empty is accepted.
            ResultCheck = False
        ElseIf txtZenkiJigyoNendoDateFrom.DBValue Is DBNull.Value OrElse
               txtZenkiJigyoNendoDateTo.DBValue Is DBNull.Value Then
            ' Only one date filled marks both boxes and moves focus to the From box.
            txtZenkiJigyoNendoDateFrom.SetError()
            txtZenkiJigyoNendoDateTo.SetError()
            '移動
            Me.txtZenkiJigyoNendoDateFrom.Select()
            ResultCheck = True
        ElseIf Me.txtZenkiJigyoNendoDateFrom.Value >= Me.txtZenkiJigyoNendoDateTo.Value Then
            txtZenkiJigyoNendoDateFrom.SetError()
            txtZenkiJigyoNendoDateTo.SetError()
            '移動
            Me.txtZenkiJigyoNendoDateFrom.Select()
            ResultCheck = True
        Else
            ResultCheck = False
        End If

        If ResultCheck = True Then
            ' The single fetched message is shown for either date failure.
            UIUtil.ShowErrorMessage(WariMsg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End If

        Return False
    End Function


    ''' <summary>
    '''   ページの入力データを保存します。
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        'データを取得する
        Me.GetData()

        ' GetData copies the control values into the data first; CalcControlHtsC06x05x02x04 then
        ' works on those values.
        Call CalcControlHtsC06x05x02x04()

    End Function
#End Region

#Region "データセット処理"
    ''' <summary>
    '''   データをセットします。
    ''' </summary>
    Private Sub SetData()

        'データ設定中フラグをON
        IsSettingData = True

        'ユーザーコンテキスト０５項目をセット
        SetUserContext()

        'HTSの値を再設定
        SetDataC06x05x02x04x()
        ' The grid setters run while IsSettingData is still on, so writing into cells does not
        ' trigger the LeaveCell recalculation.
        SetDataC06x05x02x04xToukiMeisai()
        SetDataC06x05x02x04xZenkiMeisai()
        'データ設定中フラグをOFF
        IsSettingData = False
    End Sub

    ''' <summary>
    '''   ユーザーコンテキストを再設定します。
    ''' </summary>
    Private Sub SetUserContext()

        ' The dgdToukiMeisai period dates come from UserContext.Komonsaki and not from the HTS
        ' row; only the dgdZenkiMeisai period dates are read from the row in SetDataC06x05x02x04x.
        Dim koumonsaki As KomonsakiSelectData

        '顧問先
        koumonsaki = Me.UserContext.Komonsaki

        '事業年度/自(東期),至(東期)
        HtsCommon.SetNValue(Me.txtToukiJigyoNendoDateFrom, koumonsaki.FromJigyoNendo)
        HtsCommon.SetNValue(Me.txtToukiJigyoNendoDateTo, koumonsaki.ToJigyoNendo)

    End Sub

    ''' <summary>
    '''   HTSの値を再設定します。
    ''' </summary>
    Private Sub SetDataC06x05x02x04x()
        ' Only the first row of M_HtsC06x05x02x04 is read. With no rows, every control keeps its
        ' current value.
        Dim Row As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row

        If 0 < Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Count Then
            '1件目を別表データに設定
            Row = Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04(0)

            '仮決算事業年度/自
            HtsCommon.SetNValue(Me.txtZenkiJigyoNendoDateFrom, Row.NZenkiJigyoNendoDateFrom)

            '仮決算事業年度/至
            HtsCommon.SetNValue(Me.txtZenkiJigyoNendoDateTo, Row.NZenkiJigyoNendoDateTo)

            '東期仕入税額
            HtsCommon.SetNValue(Me.txtToukiShisanChoboGaku, Row.NToukiShisanChoboGaku)

            '前期仕入税額
            HtsCommon.SetNValue(Me.txtZenkiShisanChoboGaku, Row.NZenkiShisanChoboGaku)

            '東期配偶者控除
            HtsCommon.SetNValue(Me.txtToukiShasaiGaku, Row.NToukiShasaiGaku)

            '前期配偶者控除
            HtsCommon.SetNValue(Me.txtZenkiShasaiGaku, Row.NZenkiShasaiGaku)

            '東期(17)
            HtsCommon.SetNValue(Me.txtToukiShisanGaku, Row.NToukiShisanGaku)
            '前期(17)
            HtsCommon.SetNValue(Me.txtZenkiShisanGaku, Row.NZenkiShisanGaku)

            '東期特定株式の譲渡所得金額
            HtsCommon.SetNValue(Me.txtToukiTokuteiKabuChoboGaku, Row.NToukiTokuteiKabuChoboGaku)
            '前期特定株式の譲渡所得金額
            HtsCommon.SetNValue(Me.txtZenkiTokuteiKabuChoboGaku, Row.NZenkiTokuteiKabuChoboGaku)
            '特定株式の譲渡所得税の税率
            HtsCommon.SetNValue(Me.txtTokuteiKabuChoboRate, Row.NTokuteiKabuChoboRate) 'HTS特定株式の譲渡所得金額税の税率
            '税額控除額
            HtsCommon.SetNValue(Me.txtTokuteiKabuChoboKojoGaku, Row.NTokuteiKabuChoboKojoGaku)

            '発行済株式等の数(東期)
            HtsCommon.SetNValue(Me.dgdToukiMeisai, New MPosition(0, 1, 11), Row.NToukiHakkoKabuTotal)
            '保有株式等の数(東期)
            HtsCommon.SetNValue(Me.dgdToukiMeisai, New MPosition(0, 2, 11), Row.NToukiHoyuJikoKabuTotal)
            '保有株式の帳簿価額(東期)
            HtsCommon.SetNValue(Me.dgdToukiMeisai, New MPosition(0, 5, 11), Row.NToukiHoyuKabuChoboTotal)
            '貸付金及び預り金(東期)
            HtsCommon.SetNValue(Me.dgdToukiMeisai, New MPosition(0, 6, 11), Row.NToukiKashitsukeTotal)
            '未決済信用取引の売建て等(東期)
            HtsCommon.SetNValue(Me.dgdToukiMeisai, New MPosition(0, 7, 11), Row.NToukiShasaiTotal)
            '未決済信用取引の買建て等(東期)
            HtsCommon.SetNValue(Me.dgdToukiMeisai, New MPosition(0, 8, 11), Row.NToukiKashitukeShasaiTotal)

            '発行済株式等の数(前期)
            HtsCommon.SetNValue(Me.dgdZenkiMeisai, New MPosition(0, 1, 11), Row.NZenkiHakkoKabuTotal)
            '保有株式等の数(前期)
            HtsCommon.SetNValue(Me.dgdZenkiMeisai, New MPosition(0, 2, 11), Row.NZenkiHoyuJikoKabuTotal)
            '保有株式の帳簿価額(前期)
            HtsCommon.SetNValue(Me.dgdZenkiMeisai, New MPosition(0, 5, 11), Row.NZenkiHoyuKabuChoboTotal)
            '貸付金及び預り金(前期)
            HtsCommon.SetNValue(Me.dgdZenkiMeisai, New MPosition(0, 6, 11), Row.NZenkiKashitsukeTotal)
            '未決済信用取引の売建て等(前期)
            HtsCommon.SetNValue(Me.dgdZenkiMeisai, New MPosition(0, 7, 11), Row.NZenkiShasaiTotal)
            '未決済信用取引の買建て等(前期)
            HtsCommon.SetNValue(Me.dgdZenkiMeisai, New MPosition(0, 8, 11), Row.NZenkiKashitukeShasaiTotal)
        End If

    End Sub

#End Region


#End Region

End Class

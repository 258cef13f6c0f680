' Partial WinForms dialog for the capital and reserves schedule 別表5(1). On load it copies the
' shared return data into a private working instance, shows it in numeric editors, and
' recalculates through a server gateway whenever a listed editor is changed. Each recalculation
' runs GetData, the gateway's CalcBeppyo, SetCalcData into the working copy and then SetData to
' redisplay. The isSettingData flag stops the events raised while controls are being filled from
' starting another round. Closing writes results back into the holder's data only after OK has set
' isGetData; Cancel or any other close leaves that data as it was.
Option Strict On
Option Explicit On


Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>
''' HM資本金に関する事項(別表5(1))
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsChihoShihonkinto
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    '******************************** コントロール定義 ****************************************************************

    '******************************** 変数定義 ************************************************************************
    '******************************************************************************************************************
#Region "Property"
    ' 申告書画面用データ
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' The cast throws if DataHolder is another type, so this form can only be opened with
            ' an HtsShinkokushoInputDataHolder behind it.
            Return CType(DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property
#End Region

#Region "フォームイベントハンドラ"
    ''' <summary>
    ''' フォームLoad時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsChihoShihonkinto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure here is only reported, so the dialog can still open with empty or partly
        ' filled controls.
        Try
            ' 資本金に関する事項
            shinkokushoData = New HtsShinkokushoInputData
            ' The form edits its own instance, filled from the holder's data, instead of
            ' ShinkokushoInputData itself. The holder's instance is written only in the closing
            ' handler, which is what lets Cancel discard everything.
            HtsCommon.SetCalcData(HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData), shinkokushoData)
            ' 値のセット
            SetData()
            ' 初期化
            isGetData = False
        Catch ex As Exception
            ' Errors are shown to the user and swallowed, the same pattern every handler in this
            ' form follows.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームClosing時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsSpecialKojo_FormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        ' Close raises this synchronously, so the flag set by btnOk_Click just before Close is
        ' already visible here.
        Try
            ' isGetData is True only after OK. Load resets it to False, so a title-bar close
            ' behaves like Cancel.
            If isGetData Then
                '入力値をセット
                GetData()
                ' A full recalculation of the whole return runs on the working copy, and only its
                ' result reaches the holder's data. Intermediate results from CalcBeppyo never
                ' touch it directly.
                Dim wkDs As New DataSet
                '税額再計算
                wkDs = New HtsAllNoLimitCheckCalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(shinkokushoData))
                ' 計算結果取得
                HtsCommon.SetCalcData(wkDs, ShinkokushoInputData)
                ' The result DataSet is disposed only after SetCalcData has copied it into
                ' ShinkokushoInputData.
                wkDs.Dispose()
                wkDs = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "サーバーから取得した値"
    ''' <summary>
    ''' サーバーから取得した値をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' 値をセット中フラグをON
        isSettingData = True
        ' The Finally is needed. If filling a control threw and the flag stayed True, every later
        ' Validated event and GetData call would return early and edits would be silently ignored.
        Try
            '値のセット
            SetDataChihoShihonkinto() '別表5(1)
        Finally
            '値セット中フラグをOFF
            isSettingData = False
        End Try
    End Sub

    ''' <summary>
    ''' 値のセット 別表5(1)
    ''' </summary>
    ''' <remarks>別表5(1)</remarks>
    Private Sub SetDataChihoShihonkinto()

        ' Row 0 must exist. An empty table throws here, and the exception reaches the calling
        ' handler's catch.
        With shinkokushoData.HtsB05x01Data.M_HtsB05x01(0)
            ' 「本支店合算の資本金及び積立金」
            ' 資本金
            HtsCommon.SetNValue(Me.txtShihonShusshiKishuTsumitate, .NShihonShusshiKishuTsumitate)                                           ' 発行済株式又は出資金額(1)既に提出した届出書等の額
            ' Every field, including the computed (4) values and totals, is refreshed here.
            ' Calling SetData after a recalculation therefore shows all server results at once.
            HtsCommon.SetNValue(Me.txtShihonShusshiKichuGensho, .NShihonShusshiKichuGensho)                                                 ' 発行済株式又は出資金額(2)当期中の減少額
            HtsCommon.SetNValue(Me.txtShihonShusshiKichuZoka, .NShihonShusshiKichuZoka)                                                     ' 発行済株式又は出資金額(3)当期中の増加額
            HtsCommon.SetNValue(Me.txtShihonShusshiSashihikiTsumitate, .NShihonShusshiSashihikiTsumitate)                                   ' 発行済株式又は出資金額(4)差引翌期首現在資本金等の額
            ' The override state is restored from the data. If this assignment raises
            ' OverWriteCheckedChanged, the isSettingData guard in that handler prevents a
            ' recalculation.
            Me.txtShihonShusshiSashihikiTsumitate.IsOverWrite = .ShihonShusshiSashihikiTsumitateKbn
            ' 積立金
            HtsCommon.SetNValue(Me.txtShihonReserveKishuTsumitate, .NShihonReserveKishuTsumitate)                                           ' 利益又は剰余金の額(1)既に提出した届出書等の額
            HtsCommon.SetNValue(Me.txtShihonReserveKichuGensho, .NShihonReserveKichuGensho)                                                 ' 利益又は剰余金の額(2)当期中の減少額
            HtsCommon.SetNValue(Me.txtShihonReserveKichuZoka, .NShihonReserveKichuZoka)                                                     ' 利益又は剰余金の額(3)当期中の増加額
            ' The reserve (4) value is display-only. GetDataChihoShihonkinto never reads it back
            ' and its editor is not in the Validated list, so it changes only through calculation
            ' results.
            HtsCommon.SetNValue(Me.txtShihonReserveSashihikiTsumitate, .NShihonReserveSashihikiTsumitate)                                   ' 利益又は剰余金の額(4)差引翌期首現在利益積立金額

            ' 「特定資本金の金額」
            ' 特定資本金(1)
            HtsCommon.SetNValue(Me.txtShihonKbnName1, .NShihonKbnName1)                                                                     ' 名称
            HtsCommon.SetNValue(Me.txtShihonKishuTsumitate1, .NShihonKishuTsumitate1)                                                       ' 期首現在の金額
            HtsCommon.SetNValue(Me.txtShihonKichuGensho1, .NShihonKichuGensho1)                                                             ' 期中の減少額
            HtsCommon.SetNValue(Me.txtShihonKichuZoka1, .NShihonKichuZoka1)                                                                 ' 期中の増加額
            ' The per-row closing amounts and the totals below are also display-only. Typing into
            ' them is never copied back into the data.
            HtsCommon.SetNValue(Me.txtShihonSashihikiTsumitate1, .NShihonSashihikiTsumitate1)                                               ' 差引期末現在の金額
            ' 特定資本金(2)
            HtsCommon.SetNValue(Me.txtShihonKbnName2, .NShihonKbnName2)                                                                     ' 名称
            HtsCommon.SetNValue(Me.txtShihonKishuTsumitate2, .NShihonKishuTsumitate2)                                                       ' 期首現在の金額
            HtsCommon.SetNValue(Me.txtShihonKichuGensho2, .NShihonKichuGensho2)                                                             ' 期中の減少額
            HtsCommon.SetNValue(Me.txtShihonKichuZoka2, .NShihonKichuZoka2)                                                                 ' 期中の増加額
            HtsCommon.SetNValue(Me.txtShihonSashihikiTsumitate2, .NShihonSashihikiTsumitate2)                                               ' 差引期末現在の金額
            ' 合計
            HtsCommon.SetNValue(Me.txtShihonKishuTsumitateTotal, .NShihonKishuTsumitateTotal)                                               ' 期首現在の金額
            HtsCommon.SetNValue(Me.txtShihonKichuGenshoTotal, .NShihonKichuGenshoTotal)                                                     ' 期中の減少額
            HtsCommon.SetNValue(Me.txtShihonKichuZokaTotal, .NShihonKichuZokaTotal)                                                         ' 期中の増加額
            HtsCommon.SetNValue(Me.txtShihonSashihikiTsumitate, .NShihonSashihikiTsumitate)                                                 ' 差引期末現在の金額
        End With

        ' The deemed-dividend amounts and the closing reserve total live in the basic info table,
        ' not in the schedule table, and row 0 must exist there too.
        With shinkokushoData.HtsBasicInfoData.M_HtsBasicInfo(0)
            '「再計算された無償増資による又は新たに加入する者の増資による増加資本金等のうち
            ' 既にした見做し配当の額とみなされる金額」
            HtsCommon.SetNValue(Me.txtRuisekiMushoZoshiGaku, .NRuisekiMushoZoshiGaku)                                                       ' 増加資本金(期末資本金の部-期末資本金に相当する金額)
            HtsCommon.SetNValue(Me.txtRuisekiMushoGenshiGaku, .NRuisekiMushoGenshiGaku)                                                     ' 減資資本金(期末資本金の部-既にした減資資本金の額とみなされる金額)
            '「期末現在利益積立金合計額」
            HtsCommon.SetNValue(Me.txtKimatsuShihonTotal, .NKimatsuShihonTotal)                                                             ' 利益積立金額の計
        End With

    End Sub

    ''' <summary>
    ''' 入力値をセット
    ''' </summary>
    ''' <remarks>サーバー送信時</remarks>
    Private Sub GetData()
        ' 値セット中は処理をしない
        If isSettingData Then
            ' Skipping while SetData runs stops a half-filled set of controls from being copied
            ' over the working data by an event raised mid-fill.
            Return
        End If
        ' 別表5(1)
        GetDataChihoShihonkinto()
    End Sub

    ''' <summary>
    ''' 入力値をセット 別表5(1)
    ''' </summary>
    ''' <remarks>別表5(1)</remarks>
    Private Sub GetDataChihoShihonkinto()

        ' Only user-editable fields are copied back. The computed closing amounts and totals are
        ' left as the last calculation set them.
        With shinkokushoData.HtsB05x01Data.M_HtsB05x01(0)
            ' 「本支店合算の資本金及び積立金」
            ' 資本金
            .NShihonShusshiKishuTsumitate = HtsCommon.GetNValue(Me.txtShihonShusshiKishuTsumitate)                                          ' 発行済株式又は出資金額(1)既に提出した届出書等の額
            .NShihonShusshiKichuGensho = HtsCommon.GetNValue(Me.txtShihonShusshiKichuGensho)                                                ' 発行済株式又は出資金額(2)当期中の減少額
            .NShihonShusshiKichuZoka = HtsCommon.GetNValue(Me.txtShihonShusshiKichuZoka)                                                    ' 発行済株式又は出資金額(3)当期中の増加額
            ' Unlike the reserve (4) value, the capital (4) value is read back. The user may type
            ' over it when its override is on.
            .NShihonShusshiSashihikiTsumitate = HtsCommon.GetNValue(Me.txtShihonShusshiSashihikiTsumitate)                                  ' 発行済株式又は出資金額(4)差引翌期首現在資本金等の額
            ' The override flag travels with the value, so the next recalculation and the restore
            ' in SetData both see whether (4) was entered by hand.
            .ShihonShusshiSashihikiTsumitateKbn = Me.txtShihonShusshiSashihikiTsumitate.IsOverWrite
            ' 積立金
            .NShihonReserveKishuTsumitate = HtsCommon.GetNValue(Me.txtShihonReserveKishuTsumitate)                                          ' 利益又は剰余金の額(1)既に提出した届出書等の額
            .NShihonReserveKichuGensho = HtsCommon.GetNValue(Me.txtShihonReserveKichuGensho)                                                ' 利益又は剰余金の額(2)当期中の減少額
            ' Reserve (4) is deliberately not read, so its stored value always comes from the last
            ' calculation.
            .NShihonReserveKichuZoka = HtsCommon.GetNValue(Me.txtShihonReserveKichuZoka)                                                    ' 利益又は剰余金の額(3)当期中の増加額

            ' 「特定資本金の金額」
            ' 特定資本金(1)
            .NShihonKbnName1 = HtsCommon.GetNValue(Me.txtShihonKbnName1)                                                                    ' 名称
            .NShihonKishuTsumitate1 = HtsCommon.GetNValue(Me.txtShihonKishuTsumitate1)                                                      ' 期首現在の金額
            .NShihonKichuGensho1 = HtsCommon.GetNValue(Me.txtShihonKichuGensho1)                                                            ' 期中の減少額
            .NShihonKichuZoka1 = HtsCommon.GetNValue(Me.txtShihonKichuZoka1)                                                                ' 期中の増加額
            ' 特定資本金(2)
            .NShihonKbnName2 = HtsCommon.GetNValue(Me.txtShihonKbnName2)                                                                    ' 名称
            .NShihonKishuTsumitate2 = HtsCommon.GetNValue(Me.txtShihonKishuTsumitate2)                                                      ' 期首現在の金額
            .NShihonKichuGensho2 = HtsCommon.GetNValue(Me.txtShihonKichuGensho2)                                                            ' 期中の減少額
            .NShihonKichuZoka2 = HtsCommon.GetNValue(Me.txtShihonKichuZoka2)                                                                ' 期中の増加額
        End With

        ' Only the two deemed amounts are editable here; NKimatsuShihonTotal is not copied back.
        With shinkokushoData.HtsBasicInfoData.M_HtsBasicInfo(0)
            '「再計算された無償増資による又は新たに加入する者の増資による増加資本金等のうち
            ' 既にした見做し配当の額とみなされる金額」
            .NRuisekiMushoZoshiGaku = HtsCommon.GetNValue(Me.txtRuisekiMushoZoshiGaku)                                                      ' 増加資本金(期末資本金の部-期末資本金に相当する金額)
            .NRuisekiMushoGenshiGaku = HtsCommon.GetNValue(Me.txtRuisekiMushoGenshiGaku)                                                    ' 減資資本金(期末資本金の部-既にした減資資本金の額とみなされる金額)
        End With

    End Sub


#End Region

#Region "ファンクション"
    ''' <summary>
    ''' 別表5(1)の計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()
        ' 入力値をセット
        GetData()
        ' 再計算
        Dim wkDs As DataSet
        ' CalcBeppyo has no Try of its own, so any gateway or conversion error propagates to the
        ' Validated or OverWriteCheckedChanged handler that called it.
        Dim calc As New HtsB05x01CalcLogicGW
        wkDs = New DataSet
        ' The per-schedule calculation gets the working copy with the user's latest edits, since
        ' GetData ran first. Its result replaces the matching fields in shinkokushoData.
        wkDs = calc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(shinkokushoData))
        ' 計算結果取得
        HtsCommon.SetCalcData(wkDs, shinkokushoData)
        ' The result DataSet is disposed only after its values have been copied into
        ' shinkokushoData.
        wkDs.Dispose()
        wkDs = Nothing
        calc = Nothing
        ' 計算結果を画面にセット
        SetData()
    End Sub
#End Region

#Region "キーイベント"
    ''' <summary>
    ''' F5押下時、OverWriteを行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShihonShusshikin4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShihonShusshiSashihikiTsumitate.KeyDown
        ' F5 toggles the override on the capital (4) field only; other keys pass through
        ' untouched.
        Try
            If e.KeyCode = Keys.F5 Then
                ' Toggling raises OverWriteCheckedChanged, which recalculates only when the
                ' override has just been switched off.
                Me.txtShihonShusshiSashihikiTsumitate.IsOverWrite = Not Me.txtShihonShusshiSashihikiTsumitate.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "OverWriteCheckedChanged"
    ''' <summary>
    ''' OverWriteの場合は自動計算を行わない
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtShihonShusshikin4_OverWriteCheckedChanged() Handles txtShihonShusshiSashihikiTsumitate.OverWriteCheckedChanged
        ' Switching the override on keeps the typed value and calculates nothing. Switching it off
        ' lets CalcBeppyo replace the value with a computed one straight away.
        Try
            ' During SetData the override is being restored from data, not changed by the user, so
            ' no recalculation is wanted.
            If Not Me.isSettingData Then
                If Not Me.txtShihonShusshiSashihikiTsumitate.IsOverWrite Then
                    CalcBeppyo()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Validatedイベント"
    ''' <summary>
    ''' Validatedイベントで計算処理を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shotokuZeigaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtShihonKishuTsumitate1.Validated, txtShihonKishuTsumitate2.Validated, _
            txtShihonKichuGensho1.Validated, txtShihonKichuGensho2.Validated, _
            txtShihonKichuZoka1.Validated, txtShihonKichuZoka2.Validated, _
            txtShihonReserveKichuGensho.Validated, txtShihonReserveKichuZoka.Validated, _
            txtShihonShusshiKichuGensho.Validated, txtShihonShusshiKichuZoka.Validated, _
            txtShihonReserveKishuTsumitate.Validated, txtShihonShusshiKishuTsumitate.Validated, _
            txtShihonShusshiSashihikiTsumitate.Validated, txtRuisekiMushoZoshiGaku.Validated, _
            txtRuisekiMushoGenshiGaku.Validated
        ' Values pushed in by SetData, including those after a recalculation, would otherwise
        ' trigger yet another CalcBeppyo.
        Try
            If isSettingData Then
                Return
            End If
            'Modifiedのときのみ計算
            Dim [eNum] As JalnorexNumericEditor
            ' Every control in the Handles list must be a JalnorexNumericEditor or derive from it,
            ' or this cast throws. That is also why the name fields are not listed, so editing a
            ' name never recalculates.
            [eNum] = CType(sender, JalnorexNumericEditor)
            ' Leaving a field without editing it does not recalculate. For example, typing 500
            ' into txtShihonKichuZoka1 and tabbing away sets Modified, runs one CalcBeppyo, then
            ' clears the flag so tabbing through again does nothing.
            If [eNum].Modified Then
                '別表5(1)の計算
                CalcBeppyo()
                ' If CalcBeppyo throws, this line is skipped and Modified stays True, so the next
                ' Validated on that field retries the calculation.
                [eNum].Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "ボタンイベント"
    ''' <summary>
    ''' OKボタンClick処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The flag must be set before Close, because the FormClosing handler reads it during
        ' Close.
        Try
            ' 入力値をセット処理を許可
            isGetData = True
            ' Closing also performs the full recalculation and write-back. Errors from that are
            ' reported in the FormClosing handler, not here.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キャンセルボタンClick処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Edits made so far exist only in the working copy, which is dropped when the form closes.
        Try
            ' 入力値をセットを中止
            isGetData = False
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


End Class

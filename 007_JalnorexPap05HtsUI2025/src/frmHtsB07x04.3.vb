' Shows and edits one tax return schedule that pairs a header record with a list of detail rows,
' reading from and writing to the typed input data held by the base page. SetData copies the
' record onto the controls, GetData copies user-entered amounts back, and CalcBeppyo sends the
' whole data set to a calculation gateway, merges the result and redisplays it. Edits to amount
' fields and to the option buttons trigger that round trip, while the IsSettingData flag stops the
' control events raised during redisplay from starting another one. ControlEnable decides from the
' business-year start and the option stored in the record whether the detail section is usable.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB07x04
    Inherits frmHtsTreePageBase

    ' -----------------------------------------------------------------
    ' -- プロパティ --
    ' -----------------------------------------------------------------
    ' 申告書用データ取得
    Private ReadOnly Property ShinkokushoInputData() As Data2025.HtsShinkokushoInputData
        Get
            ' Every read and write on the page goes through this cast of the base data, so
            ' SetData, GetData and both gateway calls share one object.
            Return CType(MyBase.HtsData, Data2025.HtsShinkokushoInputData)
        End Get
    End Property

    ' -----------------------------------------------------------------
    ' -- イベント --
    ' -----------------------------------------------------------------
    ''' <summary>ロード処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsB07x04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sets enablement when the form loads; PageAfterSelect repeats it once the record has been
        ' recalculated and shown.
        ControlEnable()

    End Sub

    ''' <summary>F5キー処理</summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB07x04_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5 toggles overwrite only while the total field has focus; the Enter and Leave
            ' handlers below turn the F5 caption and key on and off to match.
            If (Me.ActiveControl Is txtShotokuSashihikiTotal) Then
                ' 上書き切り替え
                txtShotokuSashihikiTotal.IsOverWrite = Not txtShotokuSashihikiTotal.IsOverWrite
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    '*************************************************
    '２．（１）別表：民事再生等外国会社の場合
    '*************************************************
    Private Sub optMinjiSaisei_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMinjiSaisei.CheckedChanged
        Try
            ' SetData sets the option buttons in code, which raises this event; without the guard
            ' each redisplay would start another calculation and redisplay.
            If IsSettingData Then
                Exit Sub
            End If
            '別表計算
            CalcBeppyo()

            ' Runs after the recalculation so that the option it reads from the record has been
            ' refreshed by CalcBeppyo.
            ControlEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub


    '******************************************************
    '「Validated」のCommonイベント
    '******************************************************
    Private Sub CalcCtrl_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                            Handles _
                                                            txtShizaiTeikyoOtherGaku.Validated, _
                                                            txtShizaiTeikyoGaku.Validated, _
                                                            txtSaimuMenjoGaku.Validated, _
                                                            txtShihonTotal.Validated, _
                                                            txtKurikoshiKessonGaku.Validated, _
                                                            txtShotokuSashihikiTotal.Validated
        Try
            Dim obj As GrapeCity.Win.Input.EditBase
            obj = CType(sender, GrapeCity.Win.Input.EditBase)

            ' Recalculates only when the user actually changed the value, then clears the flag so
            ' that leaving the field again without an edit does not call the gateway.
            If obj.Modified = True Then
                '別表計算
                CalcBeppyo()
                obj.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtShotokuSashihikiTotal_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShotokuSashihikiTotal.Enter
        Try
            ' The F5 caption and key are live only while focus is in the total field.
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtShotokuSashihikiTotal_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShotokuSashihikiTotal.Leave
        Try
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtShotokuSashihikiTotal_OverWriteCheckedChanged() Handles txtShotokuSashihikiTotal.OverWriteCheckedChanged

        Try
            If IsSettingData Then
                Exit Sub
            End If
            ' Switching to overwrite keeps whatever the user typed, so nothing is recalculated;
            ' only switching back to calculated mode recomputes the total.
            If txtShotokuSashihikiTotal.IsOverWrite = True Then
                Exit Sub
            End If
            '別表計算
            CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ' -----------------------------------------------------------------
    ' -- オーバーライドメソッド --
    ' -----------------------------------------------------------------
    ''' <summary>
    ''' ページ表示後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Recalculates the whole return before the page is filled, so the controls show
            ' current results rather than stale stored values.
            Call HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

            ' データ設定
            SetData()

            ControlEnable()

            ' F9キー有効化
            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ページ表示前処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            '入力チェック
            If MyBase.PageCheck Then Return True

            '一時保存
            '１．次のページへ移動する場合
            PageSave()
            'F9キー無効化
            SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Function

    ' -----------------------------------------------------------------
    ' -- ページ保存＆各帳票保存、出力処理 --
    ' -----------------------------------------------------------------
    ''' <summary>
    ''' ページ保存実行処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        '画面から値を取得してkessanデータに設定
        GetData()

        '計算結果の取得
        Dim logic As New UI.ServiceGateway2025.HtsB07x04CalcLogicGW
        ' Uses CalcControl rather than CalcBeppyo, and the merged result is not redisplayed here,
        ' because the page is being left.
        Dim dsResultData As DataSet = logic.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        ' 計算結果を再設定
        HtsCommon.SetCalcData(dsResultData, Me.ShinkokushoInputData)


        ' The result set is released only after SetCalcData has copied its values into the input
        ' data.
        dsResultData.Dispose()
        dsResultData = Nothing

    End Function

    ' -----------------------------------------------------------------
    ' -- 内部処理 --
    ' -----------------------------------------------------------------
    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        '設定中フラグON
        IsSettingData = True

        'ヘッダ
        SetDataB07x04()
        '明細
        SetDataB07x04Meisai()

        '設定中フラグOFF
        IsSettingData = False

    End Sub

    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x04()
        '別表データ
        Dim drB07x04 As Data2025.HtsB07x04Data.M_HtsB07x04Row = Me.ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0)

        '１／民事再生等と解散　：0317
        If drB07x04.MinjiKaisanKbn.Equals("1") Then
            '解散
            optKaisan.Checked = True
        Else
            '民事再生等
            optMinjiSaisei.Checked = True
        End If

        ' Only the first header row is used, so the table must hold at least one row. A stored
        ' class of "1" selects dissolution; any other value selects the civil rehabilitation
        ' option.
        txtSaimuMenjoGaku.DBValue = drB07x04.NSaimuMenjoGaku

        txtShizaiTeikyoGaku.DBValue = drB07x04.NShizaiTeikyoGaku

        txtShizaiTeikyoOtherGaku.DBValue = drB07x04.NShizaiTeikyoOtherGaku

        ' This field and the other derived amounts are filled from the record but never read back
        ' by GetData; their values come only from the calculation.
        txtRiekiTotal.DBValue = drB07x04.NRiekiTotal

        txtKurikoshiKessonGaku.DBValue = drB07x04.NKurikoshiKessonGaku

        txtShihonTotal.DBValue = drB07x04.NShihonTotal

        txtKessonGaku.DBValue = drB07x04.NKessonGaku

        '【民再等】
        '【会社更生等】

        txtSashihikiKessonGaku.DBValue = drB07x04.NSashihikiKessonGaku

        ' 合計額
        '※実行ロジックにより計算した結果がD○xxLinkテーブルに格納されているため、システム日付が異なっても再計算は行われません
        'システム日付によって再計算を可能としている画面（計算の項目が少ない画面）はF5キーによる上書き切り替えを行うことで
        'システム日付による再計算を行うことができます
        txtShotokuSashihikiTotal.DBValue = drB07x04.NShotokuSashihikiTotal
        ' Restores overwrite mode from the record, so a total the user typed stays fixed and is
        ' not replaced by a recalculated one.
        txtShotokuSashihikiTotal.IsOverWrite = drB07x04.ShotokuSashihikiTotalKbn

        txtTokiKojoGaku.DBValue = drB07x04.NTokiKojoGaku

        txtChoseimaeKessonYokukiKurikoshi.DBValue = drB07x04.NChoseimaeKessonYokukiKurikoshi

        txtKessonJogaiGaku.DBValue = drB07x04.NKessonJogaiGaku

        '【民再等】
        '【会社更生等】

        txtChoseimaeKessonYokukiKurikoshiTotal.DBValue = drB07x04.NChoseimaeKessonYokukiKurikoshiTotal

        txtKessonJogaiGakuTotal.DBValue = drB07x04.NKessonJogaiGakuTotal

        txtSashihikKessonYokukiKurikoshiTotal.DBValue = drB07x04.NSashihikKessonYokukiKurikoshiTotal

    End Sub


    ''' <summary>
    ''' データ設定処理（金関明細リスト）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x04Meisai()

        ' Each detail row takes two sheet rows: the start date goes at CellNum and the end date at
        ' CellNum + 1, with the three amounts on the first of the pair. The third detail row, for
        ' example, uses rows 4 and 5. Redraw is switched off around the loop so the sheet repaints
        ' once at the end.
        Dim CellNum As Integer = 0
        Dim objDateUtil As New DateUtil

        ' 金額欄のSheetへの表示
        shtKessonkinYokukiChosei.Redraw = False

        '****************************************
        '別表七（四）明細
        '****************************************
        For Each drB07x04Meisai As Data2025.HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow In Me.ShinkokushoInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai

            HtsCommon.SetNDateValue(shtKessonkinYokukiChosei, drB07x04Meisai.NJigyoNendoDateFrom, CellNum, 0, 1, 3, 5)
            HtsCommon.SetNDateValue(shtKessonkinYokukiChosei, drB07x04Meisai.NJigyoNendoDateTo, CellNum + 1, 0, 1, 3, 5)
            '前期末現在利益積立金額
            shtKessonkinYokukiChosei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, CellNum), drB07x04Meisai.NChoseimaeKessonYokukiKurikoshi)
            '欠損金額又は災害損失金額
            shtKessonkinYokukiChosei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(8, CellNum), drB07x04Meisai.NKessonJogaiGaku)
            '差引翌期首現在利益積立金額
            shtKessonkinYokukiChosei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(9, CellNum), drB07x04Meisai.NSashihikKessonYokukiKurikoshi)

            ' Steps past both rows of the pair just written.
            CellNum += 2
        Next

        ' 金額欄のSheetへの表示
        shtKessonkinYokukiChosei.Redraw = True

    End Sub

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        '別表データ
        Dim drB07x04 As Data2025.HtsB07x04Data.M_HtsB07x04Row = Me.ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0)

        '１／民事再生等と解散　：0317
        If optKaisan.Checked Then
            '解散
            drB07x04.NMinjiKaisanKbn = "1"
        Else
            '民事再生等
            drB07x04.NMinjiKaisanKbn = "0"
        End If

        ' GetData writes back only the fields a user can enter, beginning with the option buttons,
        ' where dissolution is stored as "1" and anything else as "0". The calculated amounts are
        ' left for the gateway to fill in.
        drB07x04.NSaimuMenjoGaku = txtSaimuMenjoGaku.DBValue

        drB07x04.NShizaiTeikyoGaku = txtShizaiTeikyoGaku.DBValue

        drB07x04.NShizaiTeikyoOtherGaku = txtShizaiTeikyoOtherGaku.DBValue

        drB07x04.NKurikoshiKessonGaku = txtKurikoshiKessonGaku.DBValue

        drB07x04.NShihonTotal = txtShihonTotal.DBValue

        '【民再等】
        '【会社更生等】

        ' 合計額
        '※実行ロジックにより計算した結果がD○xxLinkテーブルに格納されているため、システム日付が異なっても再計算は行われません
        'システム日付によって再計算を可能としている画面（計算の項目が少ない画面）はF5キーによる上書き切り替えを行うことで
        'システム日付による再計算を行うことができます
        drB07x04.NShotokuSashihikiTotal = txtShotokuSashihikiTotal.DBValue
        ' Saving the overwrite flag alongside the total lets SetDataB07x04 restore the same mode
        ' on the next visit.
        drB07x04.NShotokuSashihikiTotalKbn = txtShotokuSashihikiTotal.IsOverWrite
    End Sub

    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()

        '計算処理
        GetData()
        ' CalcBeppyo runs a full round trip: it collects the screen values, sends the converted
        ' data to the gateway, merges the result back into the shared input data and redisplays
        ' it. SetData raises the flag, so the control events fired by the redisplay do not
        ' recurse.
        Dim logic As New UI.ServiceGateway2025.HtsB07x04CalcLogicGW
        Dim dsResultData As DataSet = logic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        ' 計算結果を再設定
        HtsCommon.SetCalcData(dsResultData, Me.ShinkokushoInputData)

        ' Released once its values have been merged, before the screen is refreshed from the input
        ' data.
        dsResultData.Dispose()
        dsResultData = Nothing

        '計算データ設定処理
        SetData()

    End Sub

    ''' <summary>
    ''' コントロール使用可否
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ControlEnable()

        ' For years starting on or after the cut-off, the option in the record decides. For an
        ' earlier start year the detail section stays enabled whichever option is chosen.
        Dim blnEnabled As Boolean = False

        ' Compares the business-year start in the user context with the fixed cut-off date parsed
        ' from the string.
        If DateValue("2015/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then

            ' Only a stored class of "0" disables the section. "1" or any other value enables it.
            If ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0).MinjiKaisanKbn.Equals("0") Then
                '・民事再生等の場合
                blnEnabled = False
            Else
                '・解散の場合
                blnEnabled = True
            End If
        Else
            blnEnabled = True
        End If

        '前期末現在の利益積立金額合計
        UIUtil.SetEnable(lblChoseimaeKessonYokukiKurikoshi1, blnEnabled)
        UIUtil.SetEnable(lblChoseimaeKessonYokukiKurikoshi2, blnEnabled)
        UIUtil.SetEnable(lblChoseimaeKessonYokukiKurikoshiNo, blnEnabled)
        ' Amount text boxes pass the numeric state so the helper styles them as number fields when
        ' it enables or disables them.
        UIUtil.SetEnable(txtChoseimaeKessonYokukiKurikoshi, blnEnabled, UIUtil.TextState.Numeric)

        '欠損金額又は災害損失金額
        UIUtil.SetEnable(lblKessonJogaiGaku1, blnEnabled)
        UIUtil.SetEnable(lblKessonJogaiGaku2, blnEnabled)
        UIUtil.SetEnable(lblKessonJogaiGakuNo, blnEnabled)
        UIUtil.SetEnable(txtKessonJogaiGaku, blnEnabled, UIUtil.TextState.Numeric)


        '金関明細リスト
        shtKessonkinYokukiChosei.Enabled = blnEnabled

        UIUtil.SetEnable(lblKessonkinYokukiChosei, blnEnabled)


        '事業年度  ～ 事業年度
        UIUtil.SetEnable(lblMeisaiJigyoNendoDate, blnEnabled)

        UIUtil.SetEnable(lblMeisaiChoseimaeKessonYokukiKurikoshi1, blnEnabled)
        UIUtil.SetEnable(lblMeisaiChoseimaeKessonYokukiKurikoshi2, blnEnabled)
        UIUtil.SetEnable(lblMeisaiChoseimaeKessonYokukiKurikoshiNo, blnEnabled)

        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku1, blnEnabled)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku2, blnEnabled)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku3, blnEnabled)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku4, blnEnabled)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku5, blnEnabled)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku6, blnEnabled)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGakuNo, blnEnabled)

        UIUtil.SetEnable(lblMeisaiSashihikKessonYokukiKurikoshi1, blnEnabled)
        UIUtil.SetEnable(lblMeisaiSashihikKessonYokukiKurikoshi2, blnEnabled)
        UIUtil.SetEnable(lblMeisaiSashihikKessonYokukiKurikoshiNo, blnEnabled)

        UIUtil.SetEnable(lblMeisaiTotal, blnEnabled)

        ' The totals under the list follow the same flag as the detail rows they sum.
        UIUtil.SetEnable(txtChoseimaeKessonYokukiKurikoshiTotal, blnEnabled, UIUtil.TextState.Numeric)
        UIUtil.SetEnable(txtKessonJogaiGakuTotal, blnEnabled, UIUtil.TextState.Numeric)

        UIUtil.SetEnable(txtSashihikKessonYokukiKurikoshiTotal, blnEnabled, UIUtil.TextState.Numeric)


    End Sub

End Class

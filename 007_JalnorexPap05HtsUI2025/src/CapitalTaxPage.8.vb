' Handles input on one tax form page: each listed amount editor, if its value was edited, triggers
' a full recalculation through CalcBeppyoHtsC06 on validation and then clears its Modified flag.
' The name boxes for the corporation, the representative and the accounting officer share one
' reading buffer, tmpFurigana. The buffer is cleared when any of them gains focus, grows with the
' furigana ResultString events, and is copied into the matching reading box on Leave. SetData
' fills the page for the selected prefecture through a fixed order of loading calls, with
' IsSettingData raised for the whole run.
Option Strict On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region " フィールド"
#End Region


#Region " コントロールイベント "
    '----------------------------------------------------------------------
    '別表二（十四の三）　金融期間の控除額(19)、(20)のLeave

    '別表二（十四の三）　翌期に繰り越すべき金額(19＋(20)ー(21))　のLeave
    Private Sub txtKingaku19a_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku19a.Validated
        ' Recalculation runs only when the user changed the value, so tabbing through the field
        ' without an edit does nothing. Modified is cleared afterwards so that a later validation
        ' with no new edit does not recalculate again.
        If txtKingaku19a.Modified Then
            CalcBeppyoHtsC06()
            txtKingaku19a.Modified = False
        End If
    End Sub
    ''' <summary>
    ''' Modified is reset only after CalcBeppyoHtsC06 returns. If the calculation throws, the flag
    ''' stays True and the next validation of this box tries again.
    ''' </summary>
    Private Sub txtKingaku19b_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku19b.Validated
        If txtKingaku19b.Modified Then
            CalcBeppyoHtsC06()
            txtKingaku19b.Modified = False
        End If
    End Sub
    '翌期に繰り越すべき金額(22)のLeave
    Private Sub txtKingaku20_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku20.Validated
        If txtKingaku20.Modified Then
            CalcBeppyoHtsC06()
            txtKingaku20.Modified = False
        End If
    End Sub
    '翌期に繰り越すべき欠損金額（特定貸金欠損金額の写し）(22)のLeave
    Private Sub txtKingaku22_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku22.Validated
        If txtKingaku22.Modified Then
            CalcBeppyoHtsC06()
            txtKingaku22.Modified = False
        End If
    End Sub

    '納付すべき当期の所得金額に対する法人税額(25)のLeave
    Private Sub txtZeigaku25_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku25.Validated
        If txtZeigaku25.Modified Then
            CalcBeppyoHtsC06()
            txtZeigaku25.Modified = False
        End If
    End Sub

    '翌期に繰り越す控除しきれない外国税額(27)のLeave
    Private Sub txtZeigaku27_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku27.Validated
        If txtZeigaku27.Modified Then
            CalcBeppyoHtsC06()
            txtZeigaku27.Modified = False
        End If
    End Sub
    '基準法人税額又は基準所得金額(18a)のLeave
    Private Sub txtKingaku18a_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku18a.Validated
        If txtKingaku18a.Modified Then
            CalcBeppyoHtsC06()
            txtKingaku18a.Modified = False
        End If
    End Sub

    '18.課税標準法人税額、、課税標準所得金額 の Leave
    Private Sub txtHonjinZei08_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHonjinZei08.Validated
        ' Every handler in this region calls the same CalcBeppyoHtsC06 with no field-specific
        ' arguments. A new input box therefore needs only a handler of this shape; no per-field
        ' calculation exists here.
        If txtHonjinZei08.Modified Then
            CalcBeppyoHtsC06()
            txtHonjinZei08.Modified = False
        End If
    End Sub


    '中間所得金額
    Private Sub txtChukanShotokuwariGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanShotokuwariGaku.Validated

        If txtChukanShotokuwariGaku.Modified Then
            CalcBeppyoHtsC06()
            txtChukanShotokuwariGaku.Modified = False
        End If
    End Sub

    '中間納付すべき額
    '中間法人税額
    '中間地方法人税額
    Private Sub txtChukanFukakachiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanFukakachiGaku.Validated
        If txtChukanFukakachiGaku.Modified Then
            CalcBeppyoHtsC06()
            txtChukanFukakachiGaku.Modified = False
        End If
    End Sub

    '11.中間申告により納付する場合
    '(イ) 中間分の法人税額
    '(ロ) 中間分の地方法人税額
    Private Sub txtChukanShihonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanShihonGaku.Validated

        If txtChukanShihonGaku.Modified Then
            CalcBeppyoHtsC06()
            txtChukanShihonGaku.Modified = False
        End If
    End Sub

    '中間納付すべき額
    '中間法人税額
    '中間地方法人税額
    Private Sub txtChukanShunyuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanShunyuGaku.Validated
        If txtChukanShunyuGaku.Modified Then
            CalcBeppyoHtsC06()
            txtChukanShunyuGaku.Modified = False
        End If
    End Sub


    '中間申告により納付する場合
    '(ニ) 中間分の県民税の控除額及び市町村民税の控除額の合計額
    Private Sub txtShunyuwariZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShunyuwariZeiritsu.Validated
        If txtShunyuwariZeiritsu.Modified Then
            CalcBeppyoHtsC06()
            txtShunyuwariZeiritsu.Modified = False
        End If
    End Sub

    '差し引き納税額の計算
    '(2) 納付すべき法人税額（(4)の金額（第14号の3様式の⑿欄若しくは別表5（1）の（46）、別表5（1の4）の（20）のation又は別表5（2）の26の（5）の額（これらの額がない場合にはその額）　　を加算した金額）
    Private Sub txtShotokuwariZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuwariZeiritsu.Validated
        If txtShotokuwariZeiritsu.Modified Then
            CalcBeppyoHtsC06()
            txtShotokuwariZeiritsu.Modified = False
        End If
    End Sub


    ''' <summary>
    ''' This handler follows the same edit-then-recalculate pattern. Without the Modified check,
    ''' every pass of focus through this box would rerun the page calculation.
    ''' </summary>
    Private Sub txtShunyuwariZeigaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShunyuwariZeigaku.Validated
        If txtShunyuwariZeigaku.Modified Then
            CalcBeppyoHtsC06()
            txtShunyuwariZeigaku.Modified = False
        End If
    End Sub


    ''' <summary>
    ''' Each box tracks and clears only its own Modified flag, so an edit here leaves the other
    ''' boxes' pending flags untouched.
    ''' </summary>
    Private Sub txtKanpuchukanNofuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKanpuchukanNofuGaku.Validated
        If txtKanpuchukanNofuGaku.Modified Then
            CalcBeppyoHtsC06()
            txtKanpuchukanNofuGaku.Modified = False
        End If
    End Sub


    ''' <summary>
    ''' This is a shared handler for three numeric editors. Because sender is cast with DirectCast,
    ''' only JalnorexNumericEditor controls may be added to this Handles list.
    ''' </summary>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtJigyoTokuteiKifuKojoGaku.Validated, txtTokuteiKifuKojoGaku.Validated, txtForeignShotokuKojoGaku.Validated
        ' Any exception from the cast or from CalcBeppyoHtsC06 is caught and shown in an error
        ' dialog instead of propagating out of the event. In that case Modified stays True,
        ' because the reset line is skipped.
        Try

            Dim edt As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            If edt.Modified Then
                CalcBeppyoHtsC06()
                edt.Modified = False
            End If

            edt = Nothing

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region " Enter/Leave イベント"
    ''' <summary>
    ''' Clearing the shared buffer on entry keeps readings from the previous name box out of this
    ''' one. Without it, leaving the representative box after the corporation box would write both
    ''' readings.
    ''' </summary>
    Private Sub txtString_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtHeadDaiName.Enter, _
        txtHeadHojin.Enter, txtHeadKeiriName.Enter

        tmpFurigana = ""

    End Sub
    ''' <summary>
    ''' Each ResultString event appends rather than replaces. A name converted in two segments,
    ''' delivered one after the other, therefore builds up as their concatenation in arrival order.
    ''' </summary>
    Private Sub HojinFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles HojinFurigana.ResultString
        tmpFurigana += e.ReadString
    End Sub
    Private Sub txtHeadHojin_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadHojin.Leave
        ' The reading is filled in only when its box is in the Hand state and still empty, so text
        ' already present in the reading box is never overwritten.
        If UIUtil.GetResultTextState(txtHeadHojinFuri) = UIUtil.TextState.Hand AndAlso _
                                                        txtHeadHojinFuri.Text = "" Then
            txtHeadHojinFuri.Text = tmpFurigana
        End If
    End Sub

    Private Sub DaihyoFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles DaihyoFurigana.ResultString
        tmpFurigana += e.ReadString
    End Sub
    Private Sub txtHeadDaiName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadDaiName.Leave
        If UIUtil.GetResultTextState(txtHeadDaiFuri) = UIUtil.TextState.Hand AndAlso _
                                                        txtHeadDaiFuri.Text = "" Then
            txtHeadDaiFuri.Text = tmpFurigana
        End If
    End Sub

    ''' <summary>
    ''' All three ResultString handlers append to the one tmpFurigana. The buffer holds only the
    ''' reading for the current box because of the clearing done on Enter.
    ''' </summary>
    Private Sub KeiriSekininshaFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles KeiriSekininshaFurigana.ResultString
        tmpFurigana += e.ReadString
    End Sub
    Private Sub txtHeadKeiriName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadKeiriName.Leave
        If UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.Hand AndAlso _
                                                        txtKeiriSekininshaFurigana.Text = "" Then
            txtKeiriSekininshaFurigana.Text = tmpFurigana
        End If
    End Sub

#End Region

#Region " データセット処理 "
    Private Sub SetData()
        ' IsSettingData stays True for the whole load, so other code can tell population apart
        ' from user input. It is lowered at the end whether or not a prefecture was selected.
        IsSettingData = True
        ' When no prefecture is chosen, SelectedIndex is -1 and nothing is loaded. An index of 0
        ' or higher runs the full sequence.
        If 0 <= cboToDoFuKen.SelectedIndex Then

            ' 事業所の取得
            Dim jigyoushoCode As String = GetJigyoshoInfoInfo()

            '税事業所を取得
            SetDataTodofukenZeiJimusho()

            ' 結果入力欄の文字列状態を作成オープン時に設定
            SetResultNumericEditorTextStateC06()

            ' 結果入力欄のEnabledを設定
            SetResultNumericEditorEnableC06()

            '課税所得で表示を変えるB06（17）の追加（法人税額特例表示）
            'True: 課税所得用
            'False: 所得用
            Dim isKazei As Boolean = Me.SetDataB06(jigyoushoCode)

            ' The order matters here. jigyoushoCode must be read before SetDataB06, and both
            ' isKazei and this riyuCode must exist before SetDataChihoBasicInfo, which takes them
            ' as arguments.
            Dim riyuCode As String = SetDataBasicInfo()

            '前ページから遷移してきた時の表示状態、特例税額表示、提出先必須表示
            SetDataChihoBasicInfo(isKazei, riyuCode)

            SetDataKomonsakiInfo()

            '連結上.連結納税部分の解除
            SetDataB010Common()

            '法人税額計算書　別表一次葉　B05-2（１）　データセット
            SetDataB05x01()

            ' ボタンのEnable/Disableの設定
            SetEnableB06()
        End If

        IsSettingData = False
    End Sub
#End Region

End Class

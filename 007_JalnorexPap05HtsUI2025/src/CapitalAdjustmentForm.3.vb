' Shows and edits one page of the return: the row of HtsC06x05x02Data chosen by the combo index
' jigyoYoshikiKbn is copied into the text boxes by SetData and copied back by GetData. Editing a
' calculated field, or switching a field into overwrite mode, runs CalcBeppyoHtsC06x05x02. That
' method stores the screen, sends the whole input data to the calculation gateway, merges the
' result and redisplays it. While controls are being filled, IsSettingData is True, so GetData and
' the overwrite handlers do nothing. Leaving the page goes through PageBeforeSelect and PageSave,
' which store the screen and run CalcControl; F5 toggles overwrite on the focused field, and F8
' opens the capital amount dialog.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

#Region " フィールド変数 "

    ' 事業区分を保持する変数

    ' 初回表示中かどうか判断する

    ' 色変更中かどうか判断する

#End Region

#Region " コントロール "
#End Region

#Region " メソッド用プロパティ "
    ''' <summary>
    ''' Typed view of the page's HtsData. CType yields Nothing when HtsData is Nothing and throws
    ''' when it holds another type, so callers test for Nothing before use, as PageSave and
    ''' PageAfterSelect do.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region " Pageクラスメソッド "
    ''' <summary>
    ''' ページの登録処理を行う従属クラスのメソッド
    ''' </summary>
    ''' <returns>登録処理が成功した場合はTrue、失敗した場合はFalse</returns>
    Protected Overrides Function PageSave() As Boolean
        ' Any exception from storing or recalculating is shown in a message box and swallowed, so
        ' the caller still gets a return value instead of an exception.
        Try
            '入力データがある場合だけ行う
            If Not Me.ShinkokushoInputData Is Nothing Then

                ' The screen must be copied into the data before CalcControlHtsC06x05x02, because
                ' that call converts ShinkokushoInputData to a DataSet and would otherwise
                ' calculate from the values stored before the last edits.
                Me.GetData(True)

                '呼出を追加
                CalcControlHtsC06x05x02()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ選択後の処理を行う従属クラスのメソッド
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Stays True until the end of this method, so a SelectedIndexChanged raised while the
            ' page is being shown passes True to GetData and SetData, the same as a page
            ' selection.
            Me.isPageAfterSelect = True

            ' The whole return is recalculated before the checks and the display below, so the
            ' first screen shows figures derived from the current data.
            Call HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)


            '選択ノードに対応した画面の最初の表示の場合
            If Not Me.ShinkokushoInputData Is Nothing AndAlso _
                Not Me.ShinkokushoInputData.HtsC06x05x02Data Is Nothing AndAlso _
                Not Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
                Not Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation Is Nothing Then

                ' True makes SetData06x05x02x load txtTannendoSoneki from the stored value even
                ' when its overwrite flag is set.
                Me.SetData(True)

                '画面の使用可能状態を設定する
                Me.ControlEnable()

                'ファンクションキーの使用可能状態を設定する
                Me.EnabledFunction()
            End If

            'ラベルの設定
            Me.SetLabelText()
            'F9キーの制御
            Me.SetF9KeyEnable()

            Me.isPageAfterSelect = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ選択前の処理を行う純粋仮想関数
    ''' </summary>
    ''' <returns>チェック結果（異常がある場合はTrue、異常がない場合はFalse）</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Returns True when MyBase.PageCheck reports a problem, and then nothing is saved and the
        ' function keys are left as they are. Otherwise F8 is disabled, the page is stored through
        ' PageSave, and F9 is disabled, with no explicit return value.
        Try
            '入力チェックを行う
            If MyBase.PageCheck() Then
                Return True
            End If

            'ファンクションキーの使用可能状態を設定する
            Me.DisabledFunction()

            'データセットを持つ場合、更新する
            Me.PageSave()

            'F9キーの制御
            Me.SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 前ページ　PageClose 処理を行う
    ''' </summary>
    ''' <param name="isCancel">処理のキャンセル有無</param>
    ''' <remarks>閉じる処理を行うことを表します。</remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)

        ' On cancel, F8 is re-enabled, because PageBeforeSelect disabled it, and the base close
        ' handling runs; when not cancelled, the base method is not called from here.
        If (isCancel) Then
            'ファンクションキーの使用可能状態を設定する
            Me.EnabledFunction()
            MyBase.PageCloseAfter(isCancel)
        End If

    End Sub
#End Region

#Region " イベント "
    ''' <summary>
    ''' Fills cboJigyoYoshikiKbn on load, before its SelectedIndex is used as jigyoYoshikiKbn to
    ''' pick a data row.
    ''' </summary>
    Private Sub CapitalAdjustmentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            '画面初期化情報のセットを行う
            Me.SetCboJigyoYoshikiKbn()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' JalnorexNumericEditorのValidatedが発生した時に値を再計算する
    ''' </summary>
    Private Sub txtCalc_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtTannendoSoneki.Validated, _
            txtRenketsuShihonGensho.Validated, _
            txtKokunaiShunyuJugyoshaSu.Validated, _
            txtKokunaiShotokuJugyoshaSu.Validated, _
            txtRenketsuShihonZoka.Validated
        Try
            ' Every field in the Handles list must be castable to JalnorexNumericEditor, or
            ' this throws and the error message is shown.
            Dim targetControl As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            ' Modified is True only after the value was changed, so tabbing through a field
            ' without editing does not start a gateway recalculation. Clearing it afterwards keeps
            ' a later Validated for the same edit from recalculating again.
            If targetControl.Modified Then
                '再計算
                Me.CalcBeppyoHtsC06x05x02()

                targetControl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''txtTannendoSoneki上書き確認
    Private Sub txtTannendoSoneki_OverWriteCheckedChanged() Handles txtTannendoSoneki.OverWriteCheckedChanged
        Try
            ' SetData assigns IsOverWrite on this field; returning while IsSettingData is True
            ' keeps a redisplay from starting another recalculation.
            If Me.IsSettingData Then Return

            ' Only a switch into OverWrite recalculates, so the typed value is carried into the
            ' data and the dependent totals. Switching back to the calculated state does not
            ' recalculate here.
            If UIUtil.GetResultTextState(Me.txtTannendoSoneki) = UIUtil.TextState.OverWrite Then
                Me.CalcBeppyoHtsC06x05x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''txtRenketsuShihonGensho上書き確認
    Private Sub txtRenketsuShihonGensho_OverWriteCheckedChanged() Handles txtRenketsuShihonGensho.OverWriteCheckedChanged
        Try
            ' Same guard as for txtTannendoSoneki: SetData06x05x02x sets IsOverWrite on this field
            ' while IsSettingData is True.
            If Me.IsSettingData Then Return

            If UIUtil.GetResultTextState(Me.txtRenketsuShihonGensho) = UIUtil.TextState.OverWrite Then
                Me.CalcBeppyoHtsC06x05x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''txtRenketsuShihonZoka上書き確認
    Private Sub txtRenketsuShihonZoka_OverWriteCheckedChanged() Handles txtRenketsuShihonZoka.OverWriteCheckedChanged
        Try
            ' Same guard as for txtTannendoSoneki: SetData06x05x02x sets IsOverWrite on this field
            ' while IsSettingData is True.
            If Me.IsSettingData Then Return

            If UIUtil.GetResultTextState(Me.txtRenketsuShihonZoka) = UIUtil.TextState.OverWrite Then
                Me.CalcBeppyoHtsC06x05x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キーを押した際に呼び出されます
    ''' </summary>
    ''' <remarks>F5キーを押した際に呼び出されるRaisesイベントです。</remarks>
    Private Sub CapitalAdjustmentForm_F5KeyDown() Handles Me.F5KeyDown

        ' F5 is enabled only by the Enter handlers of the three overwritable fields and disabled
        ' by their Leave handlers, so a press elsewhere is ignored.
        If UclBaseFunction.F5Enabled = False Then
            Return
        End If

        ' Only the focused field is toggled; if none of the three has focus, nothing changes.
        If txtTannendoSoneki.Focused Then
            '単年度の所得金額（所得金額）
            Me.txtTannendoSoneki.IsOverWrite = Not txtTannendoSoneki.IsOverWrite

        ElseIf txtRenketsuShihonGensho.Focused Then
            '連結事業年度中の資本金等の額の減少額
            Me.txtRenketsuShihonGensho.IsOverWrite = Not txtRenketsuShihonGensho.IsOverWrite

        ElseIf txtRenketsuShihonZoka.Focused Then
            '連結事業年度中の資本金等の額の増加額
            Me.txtRenketsuShihonZoka.IsOverWrite = Not txtRenketsuShihonZoka.IsOverWrite
        End If

    End Sub

    ''' <summary>
    ''' F8キーを押した際に呼び出されます
    ''' </summary>
    ''' <remarks>F8キーを押した際に呼び出されるRaisesイベントです。</remarks>
    Private Sub CapitalAdjustmentForm_F8KeyDown() Handles Me.F8KeyDown
        Dim paramData As HtsShinkokushoInputDataHolder
        Dim chihoShihonkin As frmHtsChihoShihonkinto

        paramData = New HtsShinkokushoInputDataHolder

        '資本金等の額の計算画面に遷移する
        chihoShihonkin = New frmHtsChihoShihonkinto()

        Try
            ' The holder hands this page's ShinkokushoInputData to the dialog. After OK, the
            ' screen is redisplayed from that data without a recalculation here; any other result
            ' leaves the screen as it was.
            paramData.ShinkokushoInputData = Me.ShinkokushoInputData


            If FormController.Instance.ShowDialog(chihoShihonkin, Me.TreeBase, paramData) = Windows.Forms.DialogResult.OK Then
                '値の取得
                Me.SetData(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        ' While this is True, SetData06x05x02x reloads txtTannendoSoneki from the new row even
        ' when its overwrite flag is set.
        Me.isSelectedIndexChanged = True

        ' jigyoYoshikiKbn still holds the previous index here, so the screen is saved into the row
        ' being left; a negative index means no row is saved. Example: moving from index 0 to 1
        ' writes the screen into row 0, then shows row 1.
        If Me.jigyoYoshikiKbn >= 0 Then
            Me.GetData(Me.isPageAfterSelect)
        End If

        Me.jigyoYoshikiKbn = cboJigyoYoshikiKbn.SelectedIndex
        ' Runs after jigyoYoshikiKbn is updated so the new row is shown. A row must exist at that
        ' index, or the indexer throws, and this handler has no Try.
        Me.SetData(Me.isPageAfterSelect)

        ' Lowered after the display, so later redisplays keep an overwritten txtTannendoSoneki as
        ' typed.
        Me.isSelectedIndexChanged = False
    End Sub

    ''' <summary>
    ''' txtTannendoSoneki Enter 処理を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtTannendoSoneki_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTannendoSoneki.Enter
        'ファンクションキーの制御
        Me.UclBaseFunction.F5KeyText = "上書切替"
        ' The label and enablement set here are cleared in txtTannendoSoneki_Leave, which ties F5
        ' to focus on this field.
        Me.UclBaseFunction.F5Enabled = True
    End Sub

    ''' <summary>
    ''' txtRenketsuShihonGensho Enter 処理を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtRenketsuShihonGensho_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRenketsuShihonGensho.Enter
        Try
            ' When TabStop is False, entering this field does not enable F5, so it cannot be
            ' switched to overwrite.
            If Me.txtRenketsuShihonGensho.TabStop = True Then
                'ファンクションキーの制御
                Me.UclBaseFunction.F5KeyText = "上書切替"
                Me.UclBaseFunction.F5Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtRenketsuShihonZoka Enter 処理を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtRenketsuShihonZoka_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRenketsuShihonZoka.Enter
        Try
            ' When TabStop is False, entering this field does not enable F5, so it cannot be
            ' switched to overwrite.
            If Me.txtRenketsuShihonZoka.TabStop = True Then
                'ファンクションキーの制御
                Me.UclBaseFunction.F5KeyText = "上書切替"
                Me.UclBaseFunction.F5Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtTannendoSoneki_Leave 処理を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtTannendoSoneki_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTannendoSoneki.Leave
        ' Clears F5 on leaving, so CapitalAdjustmentForm_F5KeyDown returns early until another
        ' overwritable field is entered.
        Me.UclBaseFunction.F5KeyText = String.Empty
        Me.UclBaseFunction.F5Enabled = False
    End Sub


    ''' <summary>
    ''' txtRenketsuShihonGensho_Leave 処理を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtRenketsuShihonGensho_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRenketsuShihonGensho.Leave
        Try
            Me.UclBaseFunction.F5KeyText = String.Empty
            Me.UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtRenketsuShihonZoka_Leave 処理を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtRenketsuShihonZoka_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRenketsuShihonZoka.Leave
        Try
            Me.UclBaseFunction.F5KeyText = String.Empty
            Me.UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 内部処理 "

#Region " 画面表示"
    ''' <summary>
    ''' データソースの内容を画面に表示する
    ''' </summary>
    ''' <param name="isPageSelect">ページが選択されたときの更新を行います</param>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' Raised for the whole fill, so GetData and the overwrite handlers ignore the control
        ' changes made here. The Finally block lowers it even when filling throws.
        Me.IsSettingData = True

        Try
            'データ設定
            Call Me.SetData06x05x02x(isPageSelect)
        Finally
            Me.IsSettingData = False
        End Try
    End Sub

    ''' <summary>
    ''' 別表六（二）の該当事業年度を表示する
    ''' </summary>
    ''' <param name="isPageSelect">ページが選択されたときの更新を行います</param>
    Private Sub SetData06x05x02x(ByVal isPageSelect As Boolean)
        '該当等業年度データがある時、データ設定
        If 0 < Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02.Count Then

            ' With no rows, the controls are left unchanged. Otherwise the row at index
            ' jigyoYoshikiKbn is shown, so that index must be below the row count.
            Dim dRow As HtsC06x05x02Data.M_HtsC06x05x02Row

            dRow = Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02(jigyoYoshikiKbn)

            HtsCommon.SetNValue(Me.txtHoshuKyuyoGaku, dRow.NHoshuKyuyoGaku) '報酬給与額
            HtsCommon.SetNValue(Me.txtJunShiharaiRishi, dRow.NJunShiharaiRishiGaku) '純支払利息額
            HtsCommon.SetNValue(Me.txtJunShiharaiChintaiRyo, dRow.NJunShiharaiChinshakuGaku) '純支払賃借料
            HtsCommon.SetNValue(Me.txtShuekiHaibunrui, dRow.NShuekiHaibunGaku) '収益配分額
            ' The overwrite flag is applied before the value. When the flag is False, the stored
            ' calculated amount is shown. When it is True, the figure already in the box is kept,
            ' except on page selection or a combo change, when the stored amount is loaded anyway.
            Me.txtTannendoSoneki.IsOverWrite = dRow.TannendoSonekiGakuKbn '単年度の損益額上書区分
            If dRow.TannendoSonekiGakuKbn = False Then
                HtsCommon.SetNValue(Me.txtTannendoSoneki, dRow.NTannendoSonekiGaku)    '単年度の損益額
            End If
            If isPageSelect = True OrElse isSelectedIndexChanged = True Then
                HtsCommon.SetNValue(Me.txtTannendoSoneki, dRow.NTannendoSonekiGaku)        '単年度の損益額 UAT-2205
            End If
            HtsCommon.SetNValue(Me.txtFukakachiGaku, dRow.NFukakachiGaku) '負債の利子の額の課税標準への不算入額
            HtsCommon.SetNValue(Me.txtUchiHoshukyuyoGaku, dRow.NHoshuKyuyoRate) '役員給与に算入される額の割合
            HtsCommon.SetNValue(Me.txtKoyoAnteiKojoKeisan, dRow.NKoyoKojoPercentGaku) '雇用保険等の率を乗じて計算した金額
            HtsCommon.SetNValue(Me.txtKoyoAnteiKojoGaku, dRow.NKoyoKojoGaku) '雇用安定控除額
            HtsCommon.SetNValue(Me.txtKoyoShiKyuZokaGaku, dRow.NKoyoShikyuZokaGaku) '給与支給額の増加割合が10%を超える場合に加算される金額
            HtsCommon.SetNValue(Me.txtKazeiHyojunFukakachi, dRow.NKazeiStandardFukakachiGaku) '課税標準から加算する負債の利子の額

            '連結を除く連結親法人の場合
            If Not "2".Equals(Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn) Then
                '別表六（三）(二)の使用欄設定
                HtsCommon.SetNValue(Me.txtShihontouKingaku, dRow.NShihonkin) '資本等の金額
                ' This block and the lines just above it run only when SeisanHojinKbn of the first
                ' basic info row is not "2"; otherwise these controls keep what they showed
                ' before.
                HtsCommon.SetNValue(Me.txtTougaiJigyoNendoTsukisuu, dRow.NTsukisu) '当該事業年度の月数
                HtsCommon.SetNValue(Me.txtShihontouKeisan, dRow.NShihonkinTsukiwari) '資本等の金額の計算額
                HtsCommon.SetNValue(Me.txtKojoGakuKei, dRow.NKojoTotal) '控除額　計

                '別表六（三）（二）の地方税法第三百十七条の三の三第三項による控除額の計算に関する明細Ⅰ 
                HtsCommon.SetNValue(Me.txtSashihiki, dRow.NSashihikiShihonkin) '差引資本等の金額
                HtsCommon.SetNValue(Me.txtUchiUnder1000Oku, dRow.NUnder1000Gaku) 'うち1000億円以下
                HtsCommon.SetNValue(Me.txtUchiUnder5000Oku, dRow.NUnder5000Gaku) 'うち5000億円以下
                HtsCommon.SetNValue(Me.txtUchiUnder1Cho, dRow.NChoUnderGaku) 'うち1兆円以下

                '別表六（三）（二）の地方税法第三百十七条の三の三第四項による控除額の計算に関する明細Ⅱ
                HtsCommon.SetNValue(Me.txtKariTotal, dRow.NKariTotal) '仮総計 
                HtsCommon.SetNValue(Me.txtKokunaiShotokuJugyoshaSu, dRow.NKokunaiShotokuJugyoshaSu) '国内所得金額がある事業所の数
                HtsCommon.SetNValue(Me.txtKokunaiShunyuJugyoshaSu, dRow.NKokunaiShunyuJugyoshaSu) '国内所得金領等がある事業所の数
                HtsCommon.SetNValue(Me.txtKokunaiJugyoshaSuTotal, dRow.NKokunaiJugyoshaSuTotal) '国内所得金額がある事業所の数の合計

                '別表六（三）（二）の地方税法第三百二十二条第一項に規定する資本金等の額の計算に関する明細書
                HtsCommon.SetNValue(Me.txtKazeiHyojunShihonKingaku, dRow.NKazeiStandardShihonkin) '所得の金額の百分の五十に相当する金額
                '(１)連結親法人の資本金等の額の計算
                HtsCommon.SetNValue(Me.txtShihonKingakuKishu, dRow.NShihonKishuGaku) '期首現在資本金等の額
                HtsCommon.SetNValue(Me.txtShihonKingakuGensho, dRow.NShihonGenshoGaku) '減少額
                HtsCommon.SetNValue(Me.txtShihonKingakuZoka, dRow.NShihonZokaGaku) '増加額
                HtsCommon.SetNValue(Me.txtShihonKingakuSashihiki, dRow.NShihonKimatsuGaku) '差引期末現在資本金等の額
                '(２)連結子法人の資本金等の額の計算
                HtsCommon.SetNValue(Me.txtShihonGassanKishuGaku, dRow.NShihonGassanKishuGaku) '期首現在資本金等の額　（Ⅱの合算額）
                HtsCommon.SetNValue(Me.txtShihonGassanGenshoGaku, dRow.NShihonGassanGenshoGaku) '減少額　（Ⅱの合算額）
                HtsCommon.SetNValue(Me.txtShihonGassanZokaGaku, dRow.NShihonGassanZokaGaku) '増加額　（Ⅱの合算額）
                HtsCommon.SetNValue(Me.txtShihonGassanKimatsuGaku, dRow.NShihonGassanKimatsuGaku) '差引期末現在資本金等の額　（Ⅱの合算額）
                '(３)連結子法人に係る期首の資本金等の額の合算額のうち当期分
                HtsCommon.SetNValue(Me.txtRenketsuShihonKishu, dRow.NShihonKishuTotal) '連結事業年度の期首現在資本金等の額の合計額
                HtsCommon.SetNValue(Me.txtRenketsuShihonGensho, dRow.NShihonGenshoTotal) '連結事業年度中の資本金等の額の減少額
                ' On these two fields IsOverWrite is set after the value, and their overwrite
                ' handlers stay idle because IsSettingData is True.
                Me.txtRenketsuShihonGensho.IsOverWrite = dRow.ShihonGenshoTotalKbn '連結事業年度中の資本金等の額の減少額上書き区分
                HtsCommon.SetNValue(Me.txtRenketsuShihonZoka, dRow.NShihonZokaTotal) '連結事業年度中の資本金等の額の増加額
                Me.txtRenketsuShihonZoka.IsOverWrite = dRow.ShihonZokaTotalKbn '連結事業年度中の資本金等の額の増加額上書区分
                HtsCommon.SetNValue(Me.txtRenketsuShihonSashihiki, dRow.NShihonKimatsuTotal) '差引期末現在資本金等の額(合計額)
                HtsCommon.SetNValue(Me.txtGengakuRiyu, dRow.NBikoZogen) '減額理由
            End If

            dRow = Nothing

        End If

    End Sub
#End Region


#Region " Gridにデータセット "

    ''' <summary>
    ''' 再計算時に画面に表示している値を内部データに設定する
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' Skipped while SetData is filling controls, so half-filled screen values are never
        ' written back into the row.
        If Me.IsSettingData Then Return

        'データの設定
        Call Me.GetDataC06x05x02x()
    End Sub

    ''' <summary>
    ''' 別表六（二）のデータをセットする
    ''' </summary>
    Private Sub GetDataC06x05x02x()
        Dim dRow As HtsC06x05x02Data.M_HtsC06x05x02Row

        ' With an empty table, a new row is built and keyed with the office and client IDs from
        ' UserContext. It is added only after its fields are filled, at the check below.
        If 0 = Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02.Count Then
            '0件の時は新しく作る
            dRow = Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            dRow.JimushoID = Me.UserContext.JimushoID
            dRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Else
            ' Otherwise the existing row at jigyoYoshikiKbn is edited in place; this is the same
            ' row SetData06x05x02x shows.
            dRow = Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02(jigyoYoshikiKbn)
        End If

        With dRow

            ' Only these fields are read back. The other amounts on screen come from the data and
            ' the gateway results and are never copied back from the controls.
            .NTannendoSonekiGaku = HtsCommon.GetNValue(Me.txtTannendoSoneki)        '単年度の損益額
            .TannendoSonekiGakuKbn = Me.txtTannendoSoneki.IsOverWrite               '単年度の損益額上書き区分

            '（２）内国法人に係る明細 
            .NKokunaiShotokuJugyoshaSu = HtsCommon.GetNValue(Me.txtKokunaiShotokuJugyoshaSu)
            .NKokunaiShunyuJugyoshaSu = HtsCommon.GetNValue(Me.txtKokunaiShunyuJugyoshaSu)


            '連結親法人の場合のみ
            If Not "2".Equals(Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn) Then

                '（３）連結子法人に係る期首の資本金等の額の合算額のうち当期分
                .NShihonGenshoTotal = HtsCommon.GetNValue(Me.txtRenketsuShihonGensho)   '連結事業年度中の資本金等の額の減少額
                ' Like the matching block in SetData06x05x02x, these fields are read only when
                ' SeisanHojinKbn of the first basic info row is not "2"; otherwise the row keeps
                ' its stored values.
                .ShihonGenshoTotalKbn = Me.txtRenketsuShihonGensho.IsOverWrite          '連結事業年度中の資本金等の額の減少額上書区分

                .NShihonZokaTotal = HtsCommon.GetNValue(Me.txtRenketsuShihonZoka)       '連結事業年度中の資本金等の額の増加額
                .ShihonZokaTotalKbn = Me.txtRenketsuShihonZoka.IsOverWrite              '連結事業年度中の資本金等の額の増加額上書区分

                .NBikoZogen = HtsCommon.GetNValue(Me.txtGengakuRiyu)                    '減額理由

            End If
        End With

        ' Count can still be 0 here only when the new row was created above, because it has not
        ' yet been added.
        If 0 = Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02.Count Then
            Me.ShinkokushoInputData.HtsC06x05x02Data.M_HtsC06x05x02.AddM_HtsC06x05x02Row(dRow)
        End If

        dRow = Nothing
    End Sub
#End Region

#Region " 再計算 "
    ''' <summary>
    ''' 別表六（二）の再計算を行う
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x05x02()
        ' Order matters. GetData(False) stores the screen, then CalcBeppyo works on the DataSet
        ' built by ToDataSetShinkokushoData. SetCalcData puts the results into
        ' ShinkokushoInputData, and SetData(False) redisplays them without reloading an
        ' overwritten txtTannendoSoneki.
        Dim command As Hts.UI.ServiceGateway2025.HtsC06x05x02CalcLogicGW
        Dim resultDataSet As DataSet

        command = New Hts.UI.ServiceGateway2025.HtsC06x05x02CalcLogicGW

        '画面のデータをデーターセットに格納
        Call Me.GetData(False)

        resultDataSet = New DataSet

        '再計算
        resultDataSet = command.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算結果データを入力データへ設定する
        Call HtsCommon.SetCalcData(resultDataSet, Me.ShinkokushoInputData)
        '画面に再表示
        Call Me.SetData(False)

        ' The returned DataSet is disposed only after SetCalcData has used it.
        resultDataSet.Dispose()
        resultDataSet = Nothing
        command = Nothing
    End Sub

    ''' <summary>
    ''' 別表六（二）の再計算を行う
    ''' </summary>
    Private Sub CalcControlHtsC06x05x02()
        ' Calls CalcControl instead of CalcBeppyo and neither stores nor redisplays the screen.
        ' PageSave runs GetData first, and the results appear the next time the page is shown.
        Dim command As Hts.UI.ServiceGateway2025.HtsC06x05x02CalcLogicGW
        Dim resultDataSet As DataSet

        command = New Hts.UI.ServiceGateway2025.HtsC06x05x02CalcLogicGW
        resultDataSet = New DataSet

        '再計算
        resultDataSet = command.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算結果データを入力データへ設定する
        Call HtsCommon.SetCalcData(resultDataSet, Me.ShinkokushoInputData)

        resultDataSet.Dispose()
        resultDataSet = Nothing
        command = Nothing
    End Sub
#End Region

#Region " Function設定"

    ''' <summary>
    ''' 状態に合わせてのファンクション設定
    ''' </summary>
    Private Sub EnabledFunction()

        ' F8 opens the capital amount dialog in CapitalAdjustmentForm_F8KeyDown, and vbNewLine
        ' splits its label over two lines. Nothing is set when UclBaseFunction is Nothing.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F8KeyText = "資本金" & vbNewLine & "等の額"
            Me.UclBaseFunction.F8Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 状態に合わせてのファンクション設定
    ''' </summary>
    Private Sub DisabledFunction()

        ' Clears and disables F8 before the page is left; EnabledFunction restores it on page
        ' selection or on a cancelled close.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F8KeyText = ""
            Me.UclBaseFunction.F8Enabled = False
        End If
    End Sub
#End Region

#End Region

End Class

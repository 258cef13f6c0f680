' Drives one tax-credit schedule page: it loads stored values into the controls, reads user edits
' back into the shared input model, and calls a calculation gateway whose results are written back
' to the model and shown again. Edits to the numeric boxes, the two check boxes, or the override
' mode of the current tax amount box trigger CalcBeppyo. That runs GetData, then the gateway, then
' SetCalcData, then SetData. SetData sets IsSettingData while it fills the controls, so the change
' events it raises do not start another calculation. Function keys switch the override mode,
' enable the F8 button, and open a separate dialog on the same input data.
Option Explicit On



Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Grid
Imports Jalnorex.Pap05.Framework.UI.Validation

Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinTabControl

Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library


Partial Public Class frmHtsB06x09
    Inherits frmHtsTreePageBase


#Region "別表固有処理"

#Region "フォームload処理"

    ''' <summary>
    ''' フォームload処理
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the client's fiscal year starts on or after the fixed cutoff date, every label,
        ' line, and input box of the rate and special-rate sections listed below is disabled.
        ' Earlier years leave the layout as designed. Any error is shown in a message box rather
        ' than rethrown, so the form still opens.
        Try
            If DateValue("2026/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                '2026年4月1日以降

                '非活性にする
                '平均売上金額
                UIUtil.SetEnable(Me.lblHeikinUriageKingaku1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblHeikinUriageKingaku2, False, UIUtil.TextState.Normal)
                '試験研究費の割合
                UIUtil.SetEnable(Me.lblShikenKenkyuhiRate1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblShikenKenkyuhiRate2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblShikenKenkyuhiRate3, False, UIUtil.TextState.Normal)
                '上記を除く一般試験研究費の額に係る控除
                UIUtil.SetEnable(Me.lblZeigakuKojoWariai2x1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZeigakuKojoWariai2x2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZeigakuKojoWariai2x3, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblHeikinUriageKingakuNo, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblShikenKenkyuhiRateNo, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblYen2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.txtHeikinUriageKingaku, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.txtShikenKenkyuhiRate, False, UIUtil.TextState.Normal)
                '上記を除く一般試験研究費の額に係る控除額①
                UIUtil.SetEnable(Me.linJalnorexLine17, False, UIUtil.TextState.Normal)
                '特例の適用を受ける場合の試験研究費の額に係る控除の割増率
                UIUtil.SetEnable(Me.lblTokureiKasanRateJigyoNendo1, False, UIUtil.TextState.Normal)
                '令和2年4月1日から令和3年3月31日までの間に開始する各事業年度の控除率（ロ） - 増減試験研究費割合が4％を超える場合
                ''' 控除率（ロ）：１%＋{当期の試験研究費割合－12％}×1/
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x3, False, UIUtil.TextState.Normal)
                ''' 増減試験研究費の額の10％相当額に係る控除額
                UIUtil.SetEnable(Me.linJalnorexLine18, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x4, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x5, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x6, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4x7, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver4No, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.txtZogenShikenKenkyuhiRateOver4, False, UIUtil.TextState.Normal)
                '令和2年4月1日から令和3年3月31日までの間に開始する各事業年度の控除率（ロ） - 増減試験研究費割合が4％以下である場合
                ''' 控除率（ロ）：９．４％－｛９．４％－３％×（１０％－当期の試験研究費割合）／６％｝
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x3, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x4, False, UIUtil.TextState.Normal)
                ''' 増減試験研究費の額の10％相当額に係る控除額
                UIUtil.SetEnable(Me.linJalnorexLine19, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x5, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x6, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x7, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5x8, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblZogenShikenKenkyuhiRateOver5No, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.txtZogenShikenKenkyuhiRateOver5, False, UIUtil.TextState.Normal)
                ''' 上記を控除する上乗せ額に係る控除率（イ）
                UIUtil.SetEnable(Me.lblTokureiKasanRate1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRate2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRate3, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.linJalnorexLine2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRate4, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRate5, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRate6, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRate7, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.lblTokureiKasanRateNo, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(Me.txtTokureiKasanRate, False, UIUtil.TextState.Normal)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "レート/乗数の入力欄にフォーカスがある状態で数値が変更された場合の計算"

    ''' <summary>
    ''' レート/乗数の入力欄にフォーカスがある状態で数値が変更された場合の計算処理
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub CalcNumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Validated, txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Validated, txtTokubetsuKenkyuhiIgai.Validated, txtShikenKenkyuhi.Validated
        ' Runs only for the four numeric editors named in Handles, so the DirectCast succeeds for
        ' them. Any other sender would raise an exception, which is caught and shown.
        Try
            Dim ctrl As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            ' Recalculation happens only when the user actually changed the value. For example,
            ' typing 1,200 over 1,000 and tabbing out recalculates once. Tabbing through again
            ' without editing finds Modified False and does nothing.
            If ctrl.Modified = True Then
                CalcBeppyo()
                ' The flag is cleared after the calculation, so the next Validated without a new
                ' edit skips the server call.
                ctrl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "レート/乗数の入力欄にフォーカスがある状態でチェックボックスの値が変更された場合の計算"

    ''' <summary>
    ''' レート/乗数の入力欄にフォーカスがある状態でチェックボックスの値が変更された場合の計算処理
    ''' </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub CalcCheckEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSetsuritsuJigyonendoKbn.CheckedChanged, chkVentureCompanyKbn.CheckedChanged
        ' CheckedChanged also fires when SetBeppyoData assigns Checked during SetData. The
        ' IsSettingData guard stops that from calling CalcBeppyo again, which would otherwise loop
        ' through CalcBeppyo, SetData, and CheckedChanged.
        Try
            If IsSettingData = False Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "キー制御"

#Region "F8(更新)ボタン処理"

    ''' <summary>
    ''' F8ボタン処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown
        ' Unlike the other handlers here, errors are wrapped in Pap05Exception and rethrown
        ' instead of being shown locally.
        Try

            'ヘッダータイトル指定で別表処理を呼び出す
            Dim frmX As New frmHtsSpecialKojo

            ' The current page is saved before the dialog opens, so the dialog works on data that
            ' includes the latest edits.
            PageSave()

            ' The holder carries the same ShinkokushoInputData object this form uses, rather than
            ' a separate copy made here.
            Dim dataholder As New HtsShinkokushoInputDataHolder
            dataholder.ShinkokushoInputData = Me.ShinkokushoInputData

            '別ウィンドウで開く
            FormController.Instance.ShowDialog(frmX, MyBase.TreeBase, dataholder)

            ' After ShowDialog returns, the controls are refilled from the model, so values
            ' changed through the shared data appear on this page.
            SetData()

        Catch ex As Exception
            Throw New Pap05Exception("F8押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "F12 閉じるボタン処理"

    Private Sub MyF12KeyDown() Handles Me.F12KeyDown
        Try
            ' Only records that the key was pressed; this handler does no other work.
            m_SF12KeyDown = True   'SF12押下
        Catch ex As Exception
            Throw New Pap05Exception("F12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "SF12 法人税額ボタン処理"

    Private Sub MySF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Turns F8 on with its caption, so F8 becomes usable only after this key has been
            ' pressed.
            EstablishFunctionButtonKabunushi()
        Catch ex As Exception
            Throw New Pap05Exception("SF12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "F5 上書きボタン処理"

    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try

            ' F5 toggles override mode only while the current tax amount box has focus. The Enter
            ' and Leave handlers below enable F5 only during that time.
            If Me.ActiveControl Is Me.txtTokiHojinzeigaku Then
                Me.txtTokiHojinzeigaku.IsOverWrite = Not Me.txtTokiHojinzeigaku.IsOverWrite
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F5 上書きボタン ロケール処理"

    Private Sub txtTokiHojinzeigaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Enter
        Try
            ' F5 is given its toggle caption and enabled whenever the tax amount box gains focus.
            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTokiHojinzeigaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Leave
        Try
            ' F5 is cleared and disabled again on leaving the box, so it cannot toggle the mode
            ' from another control.
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "当期法人税額　上書モードの状態変更"

    Private Sub txtTokiHojinzeigaku_OverWriteCheckedChanged() Handles txtTokiHojinzeigaku.OverWriteCheckedChanged
        Try
            ' SetBeppyoData assigns IsOverWrite during SetData, which raises this event, so loads
            ' are ignored here.
            If IsSettingData = False Then
                ' Switching override off triggers a recalculation, so the computed amount replaces
                ' the manual one. Switching it on keeps whatever the user typed and does not
                ' recalculate.
                If txtTokiHojinzeigaku.IsOverWrite = False Then
                    'falseの場合別表計算処理
                    CalcBeppyo()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region "データ表示設定処理"

    ''' <summary>
    ''' データ表示設定処理
    ''' </summary>
    ''' <remarks>
    ''' データクラスから画面項目にデータを設定します
    ''' </remarks>
    Private Sub SetData()
        ' Every change event raised while controls are filled checks this flag. Basic info is
        ' loaded first, then the schedule row, and only then is the flag cleared.
        Me.IsSettingData = True
        SetDataBasicInfo()
        SetBeppyoData()
        Me.IsSettingData = False
    End Sub

#End Region

#Region "SetDataBasicInfo: 基本情報データ表示処理"

    ''' <summary>
    ''' 基本情報データ表示処理
    ''' </summary>
    ''' <remarks>
    ''' 基本情報データクラスから画面項目にデータを設定します
    ''' </remarks>
    Private Sub SetDataBasicInfo()

        ' With no basic-info row there is nothing to show, and the controls keep their current
        ' values.
        If BasicInfoData.M_HtsBasicInfo.Count = 0 Then
            Exit Sub
        End If

        '特定税額控除規定の適用可否
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.DBValue = If(BasicInfoData.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi, "可", "否")
        Call SetNValue(Me.txtShikenKenkyuhi, BasicInfoData.M_HtsBasicInfo(0).NShikenKenkyuhi)
        Call SetNValue(Me.txtTokubetsuKenkyuhiIgai, BasicInfoData.M_HtsBasicInfo(0).NTokubetsuKenkyuhiIgai)

    End Sub

#End Region

#Region "別表項目へのデータ表示設定処理"

    ''' <summary>
    ''' 別表項目へのデータ表示設定処理
    ''' </summary>
    ''' <remarks>
    ''' データクラスから画面項目にデータを設定します
    ''' </remarks>
    Private Sub SetBeppyoData()
        '別表内部データが空の場合は表示処理を行わない
        If BeppyoData.M_HtsB06x09.Count = 0 Then
            ' An empty table leaves the schedule controls as they are. GetBeppyoData creates the
            ' row on the first save.
            Exit Sub
        End If

        ' Only the first row is read; the page shows a single record.
        Dim row As HtsB06x09Data.M_HtsB06x09Row = BeppyoData.M_HtsB06x09(0)

        'チェック(チェックボックス)
        '中小企業者等で設立（開業）後５年内の事業年度の区分
        Me.chkSetsuritsuJigyonendoKbn.Checked = row.SetsuritsuJigyonendoKbn

        'チェック(チェックボックス)
        'ベンチャー・カンパニーに該当するか否かの区分
        Me.chkVentureCompanyKbn.Checked = row.VentureCompanyKbn

        '控除対象特別試験研究費の額
        Call SetNValue(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku, row.NKojoTaishoTokubetsuShikenKenkyuhiGaku)

        '控除対象試験研究費の額
        Call SetNValue(Me.txtKojoTaishoShikenKenkyuhiGaku, row.NKojoTaishoShikenKenkyuhiGaku)

        '比較試験研究費の額
        Call SetNValue(Me.txtHikakuShikenKenkyuhi, row.NHikakuShikenKenkyuhi)

        '増減試験研究費の額
        Call SetNValue(Me.txtZogenShikenKenkyuhi, row.NZogenShikenKenkyuhi)

        '増減試験研究費割合
        Call SetNValue(Me.txtZogenShikenKenkyuhiRate, row.NZogenShikenKenkyuhiRate)

        '平均売上金額
        Call SetNValue(Me.txtHeikinUriageKingaku, row.NHeikinUriageKingaku)

        '試験研究費割合
        Call SetNValue(Me.txtShikenKenkyuhiRate, row.NShikenKenkyuhiRate)

        '税額控除割合
        Call SetNValue(Me.txtZeigakuKojoRateOver10Per, row.NZeigakuKojoRateOver10Per)

        '増減試験研究費割合超過額
        Call SetNValue(Me.txtZogenShikenKenkyuhiRateOver2, row.NZogenShikenKenkyuhiRateOver2)

        '増減試験研究費の額の１０％相当額
        Call SetNValue(Me.txtZogenShikenKenkyuhiRateOver3, row.NZogenShikenKenkyuhiRateOver3)

        '税額控除割合（計算式）
        Call SetNValue(Me.txtZeigakuKojoRate, row.NZeigakuKojoRate)

        '税額控除限度額
        Call SetNValue(Me.txtZeigakuKojoGendogaku, row.NZeigakuKojoGendogaku)

        '当期法人税額
        Call SetNValue(Me.txtTokiHojinzeigaku, row.NTokiHojinzeigaku)
        ' The override flag is restored after the amount, so the box shows the saved value
        ' together with the mode it was saved in. The OverWriteCheckedChanged handler raised here
        ' is suppressed by IsSettingData.
        Me.txtTokiHojinzeigaku.IsOverWrite = row.TokiHojinzeigakuKbn

        '特例加算率
        Call SetNValue(Me.txtTokureiKasanRate, row.NTokureiKasanRate)

        '増減試験研究費の額の10％相当額に係る控除額
        Call SetNValue(Me.txtZogenShikenKenkyuhiRateOver4, row.NZogenShikenKenkyuhiRateOver4)

        '増減試験研究費の額の10％相当額に係る控除額
        Call SetNValue(Me.txtZogenShikenKenkyuhiRateOver5, row.NZogenShikenKenkyuhiRateOver5)

        ' These four totals are display only. GetBeppyoData never reads them back, and they change
        ' only through the calculation results written into the model.
        Call SetNValue(Me.txtKenkyuhiTokiZeigakuKijungaku2, row.NKenkyuhiTokiZeigakuKijungaku2)
        Call SetNValue(Me.txtSogakuKojoKanogaku, row.NSogakuKojoKanogaku)
        Call SetNValue(Me.txtSogakuChokaKoseigaku, row.NSogakuChokaKoseigaku)
        Call SetNValue(Me.txtSogakuTokiKojoGaku, row.NSogakuTokiKojoGaku)

    End Sub

#End Region

#Region "モデルの別表データの取得"

    ''' <summary>
    ''' モデルの別表データの取得
    ''' </summary>
    ''' <remarks>
    ''' 画面表示内容を別表データに取得します
    ''' </remarks>
    Private Sub GetData()
        '別表入力内容をモデルデータに取得(更新入力時)
        If IsSettingData = True Then Exit Sub

        ' Basic info is written before the schedule row, so both parts of the model reflect the
        ' screen before the gateway sees them.
        GetDataBasicInfo()

        GetBeppyoData()

    End Sub

#Region "基本情報データ取得処理"

    ''' <summary>
    ''' 基本情報データ取得処理
    ''' </summary>
    ''' <remarks>
    ''' 画面項目から基本情報として個々に項目を取得します
    ''' </remarks>
    Private Sub GetDataBasicInfo()

        'BasicInfoData.M_HtsBasicInfoのデータが１件存在する事が前提（全てのメニュー共通）

        '試験研究費
        BasicInfoData.M_HtsBasicInfo(0).NShikenKenkyuhi = GetNValue(Me.txtShikenKenkyuhi)
        '特別試験研究費の額以外の金額
        BasicInfoData.M_HtsBasicInfo(0).NTokubetsuKenkyuhiIgai = GetNValue(Me.txtTokubetsuKenkyuhiIgai)

    End Sub

#End Region

#Region "別表項目のデータ取得"

    ''' <summary>
    ''' 別表項目のデータ取得処理
    ''' </summary>
    ''' <remarks>
    '''画面項目から別表データとして個々に項目を取得します
    ''' </remarks>
    Private Sub GetBeppyoData()
        ' Either the existing first row or a newly created one is used, so later calls always find
        ' row 0.
        Dim row As HtsB06x09Data.M_HtsB06x09Row

        ' The emptiness check looks at ShinkokushoInputData.HtsB06x09Data, while the row itself is
        ' taken from and added to BeppyoData.M_HtsB06x09.
        If Me.ShinkokushoInputData.HtsB06x09Data.M_HtsB06x09.Count = 0 Then
            'データがない場合に新規追加
            row = BeppyoData.M_HtsB06x09.NewM_HtsB06x09Row()
            ' A new row is stamped with the office and client identifiers from the user context
            ' before it is added to the table.
            row.NJimushoID = UserContext.JimushoID
            row.NNaibuID = UserContext.Komonsaki.NaibuID
            BeppyoData.M_HtsB06x09.AddM_HtsB06x09Row(row)
        Else
            row = BeppyoData.M_HtsB06x09(0)
        End If

        '控除対象特別試験研究費の額
        row.NKojoTaishoTokubetsuShikenKenkyuhiGaku = GetNValue(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku)

        '当期法人税額
        row.NTokiHojinzeigaku = GetNValue(Me.txtTokiHojinzeigaku)
        row.TokiHojinzeigakuKbn = Me.txtTokiHojinzeigaku.IsOverWrite

        'チェック(チェックボックス)
        '中小企業者等で設立（開業）後５年内の事業年度の区分
        row.SetsuritsuJigyonendoKbn = Me.chkSetsuritsuJigyonendoKbn.Checked

        'チェック(チェックボックス)
        'ベンチャー企業
        row.VentureCompanyKbn = Me.chkVentureCompanyKbn.Checked

    End Sub

#End Region

#End Region

#Region "機能ボタン（F8)を使用可能にする処理"

    ''' <summary>
    ''' 機能ボタン（F8)を使用可能にする処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButtonKabunushi()
        ' F8 is enabled and labelled here. CancellationFunctionButtonKabunushi below reverses both
        ' settings.
        Me.UclBaseFunction.F8Enabled = True
        UclBaseFunction.F8KeyText = "法人税額"
    End Sub

#End Region

#Region "機能ボタン（F8)を使用不可にする処理"

    ''' <summary>
    ''' 機能ボタン（F8)を使用不可にする処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionButtonKabunushi()
        UclBaseFunction.F8KeyText = ""
        Me.UclBaseFunction.F8Enabled = False
    End Sub

#End Region

#Region "別表計算呼出し"

#Region "コントロール計算ページ内処理用"

    ''' <summary>
    ''' 計算処理呼出し
    ''' </summary>
    ''' <remarks>
    ''' 計算ロジックの実行を行います
    ''' </remarks>
    Private Sub CalcControl()
        ' Unlike CalcBeppyo, this neither reads the screen first nor refreshes it afterwards. It
        ' recalculates from the model as it stands and only updates the model.
        Dim logic As New HtsB06x09CalcLogicGW

        '計算ロジック戻り値数値の定義
        Dim ds As New DataSet
        ' The empty DataSet created above is replaced by the one the gateway returns, which is
        ' built from a DataSet form of the whole input model.
        ds = logic.CalcControl(Me.UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '戻り値をモデルの計算項目に設定
        SetCalcData(ds, Me.ShinkokushoInputData)

        ' The result DataSet is disposed only after SetCalcData has copied its values into the
        ' model.
        ds.Dispose()

    End Sub

#End Region

#Region "別表計算ロジック呼び出し処理（別表内の再表示が必要な項目で使用）"

    ''' <summary>
    ''' 別表計算ロジック呼び出し処理
    ''' </summary>
    ''' <remarks>
    '''計算ロジックの実行を行います
    ''' </remarks>
    Private Sub CalcBeppyo()
        ' The order of steps matters. GetData must run first, or the gateway would calculate from
        ' stale model values. SetCalcData must run before SetData, or the screen would show the
        ' old results.
        Dim logic As New HtsB06x09CalcLogicGW

        '計算ロジック戻り値数値の定義
        Dim ds As New DataSet

        'データ属性の更新
        GetData()

        ' The whole input model is converted and sent, not just this schedule, so the calculation
        ' can use the basic-info amounts written by GetDataBasicInfo.
        ds = logic.CalcBeppyo(Me.UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        'モデル（中身は申告書入力データモデル）への設定
        SetCalcData(ds, Me.ShinkokushoInputData)

        '戻り値を画面項目に表示
        SetData()

        ' The result DataSet is released only after both the model and the screen have been
        ' updated from it.
        ds.Dispose()

    End Sub

#End Region

#End Region

End Class

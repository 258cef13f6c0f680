' Handles input, function keys and recalculation for one schedule page of the return, as part of
' the frmHtsB06x10 form. Edits trigger CalcBeppyo. It first copies control values into the first
' row of each data table (GetData), then sends the whole return data to HtsB06x10CalcLogicGW,
' merges the result back into ShinkokushoInputData and refreshes the controls (SetData).
' IsSettingData is raised while SetData runs, so change events fired by filling controls neither
' recalculate nor copy values back. F5 switches manual overwrite on the current-period corporate
' tax field, and F8 opens the special deduction dialog and reloads afterwards.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x10
    Inherits frmHtsTreePageBase

#Region "プライベート変数"

    'F12キー(上書保存)を押下したか

#End Region

#Region "イベントの処理"

    ''' <summary>
    ''' 設立事業年度区分が変わった
    ''' </summary>
    Private Sub CalcCheckEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetsuritsuJigyonendoKbn.CheckedChanged
        Try
            ' CalcBeppyo ends by calling SetData, which sets this checkbox and raises
            ' CheckedChanged again. This guard stops that nested event from starting another
            ' recalculation.
            If Not IsSettingData Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            ' Errors in these event handlers are shown to the user and swallowed. The F8, F12 and
            ' SF12 handlers instead wrap the error in a Pap05Exception and rethrow it.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "キー操作"
    ''' <summary>
    ''' F5キーを押した
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5 only does something while the current-period corporate tax box has focus. It
            ' flips that box's overwrite mode, which raises OverWriteCheckedChanged.
            If Me.ActiveControl Is Me.txtTokiHojinzeigaku Then
                Me.txtTokiHojinzeigaku.IsOverWrite = Not Me.txtTokiHojinzeigaku.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 当期法人税額のEnter イベント処理
    ''' </summary>
    Private Sub txtTokiHojinzeigaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Enter
        Try
            '上書きボタン制御
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 当期法人税額のLeave イベント処理
    ''' </summary>
    Private Sub txtTokiHojinzeigaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Leave
        Try
            '上書きボタン制御
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 当期法人税額の上書処理
    ''' </summary>
    Private Sub txtTokiHojinzeigaku_OverWriteCheckedChanged() Handles txtTokiHojinzeigaku.OverWriteCheckedChanged
        Try
            If Not IsSettingData Then
                ' Only switching overwrite off recalculates, so the computed amount replaces the
                ' manually entered one. Switching it on keeps the current value for editing.
                If Me.txtTokiHojinzeigaku.IsOverWrite = False Then
                    '上書きオフした時
                    CalcBeppyo()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' F8キーを押した
    ''' </summary>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown
        Try
            '「特別控除入力」に遷移
            Dim wShikenJugyoinSaiyoData As New frmHtsSpecialKojo
            ' The page is saved before the dialog opens. The holder passes the same
            ' ShinkokushoInputData object to the dialog, and SetData afterwards redisplays
            ' whatever the dialog changed in it.
            PageSave()

            Dim holder As New HtsShinkokushoInputDataHolder
            holder.ShinkokushoInputData = Me.ShinkokushoInputData

            FormController.Instance.ShowDialog(wShikenJugyoinSaiyoData, TreeBase, holder)

            SetData()
        Catch ex As Exception
            Throw New Pap05Exception("F8押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キーを押した
    ''' </summary>
    Private Sub MyF12KeyDown() Handles Me.F12KeyDown
        Try
            ' Only records the key press in m_SF12KeyDown. Nothing else happens here.
            m_SF12KeyDown = True
        Catch ex As Exception
            Throw New Pap05Exception("F12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キーを押した
    ''' </summary>
    Private Sub MySF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Enables F8 with the label "法人税額". CancellationFunctionButtonKabunushi reverses this
            ' by clearing the label and disabling the button.
            EstablishFunctionButtonKabunushi()
        Catch ex As Exception
            Throw New Pap05Exception("SF12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#End Region

#Region "データの受け渡し"

    ''' <summary>
    ''' データをセット
    ''' </summary>
    Private Sub SetData()
        ' While this flag is True, the checkbox and overwrite handlers skip recalculation and
        ' GetData returns at once.
        Me.IsSettingData = True

        SetDataBasicInfo()                                                         '基本情報
        SetDataM_HtsB06x09()
        SetDataM_HtsB06x10()

        Me.IsSettingData = False
    End Sub

    Private Sub SetDataBasicInfo()
        ' Every table is read and written only through its row at index 0, so each table must
        ' already contain that row.
        HtsCommon.SetNValue(txtShikenKenkyuhi, BasicInfoData.M_HtsBasicInfo(0).NShikenKenkyuhi)
        HtsCommon.SetNValue(txtTokubetsuKenkyuhiIgai, BasicInfoData.M_HtsBasicInfo(0).NTokubetsuKenkyuhiIgai)
    End Sub

    Private Sub SetDataM_HtsB06x09()
        Me.chkSetsuritsuJigyonendoKbn.Checked = B06x09Data.M_HtsB06x09(0).SetsuritsuJigyonendoKbn
    End Sub

    Private Sub SetDataM_HtsB06x10()
        With B06x10Data.M_HtsB06x10(0)
            HtsCommon.SetNValue(txtKojoTaishoTokubetsuShikenKenkyuhiGaku, .NKojoTaishoTokubetsuShikenKenkyuhiGaku)
            HtsCommon.SetNValue(txtKojoTaishoShikenKenkyuhiGaku, .NKojoTaishoShikenKenkyuhiGaku)
            HtsCommon.SetNValue(txtHikakuShikenKenkyuhi, .NHikakuShikenKenkyuhi)
            HtsCommon.SetNValue(txtZogenShikenKenkyuhi, .NZogenShikenKenkyuhi)
            HtsCommon.SetNValue(txtZogenShikenKenkyuhiRate, .NZogenShikenKenkyuhiRate)
            HtsCommon.SetNValue(txtZeigakuKojoRate, .NZeigakuKojoRate)
            HtsCommon.SetNValue(txtZeigakuKojoRateOver10Per, .NZeigakuKojoRateOver10Per)
            HtsCommon.SetNValue(txtZeigakuKojoRateResult, .NZeigakuKojoRateResult)
            HtsCommon.SetNValue(txtChushoKigyoKojoGendoGaku, .NChushoKigyoKojoGendoGaku)
            HtsCommon.SetNValue(txtTokiHojinzeigaku, .NTokiHojinzeigaku)
            ' Restores overwrite mode from the stored flag. Any OverWriteCheckedChanged this
            ' raises is ignored because IsSettingData is True.
            txtTokiHojinzeigaku.IsOverWrite = .TokiHojinzeigakuKbn
            HtsCommon.SetNValue(txtHeikinUriageKingaku, .NHeikinUriageKingaku)
            HtsCommon.SetNValue(txtShikenKenkyuhiRate, .NShikenKenkyuhiRate)
            HtsCommon.SetNValue(txtTokureiKasanRate, .NTokureiKasanRate)
            HtsCommon.SetNValue(txtKenkyuhiTokiZeigakuKijungaku, .NKenkyuhiTokiZeigakuKijungaku)
            HtsCommon.SetNValue(txtSogakuKojoKanogaku, .NSogakuKojoKanogaku)
            HtsCommon.SetNValue(txtSogakuChokaKoseigaku, .NSogakuChokaKoseigaku)
            HtsCommon.SetNValue(txtSogakuTokiKojoGaku, .NSogakuTokiKojoGaku)
        End With
    End Sub

    ''' <summary>
    ''' データの取得
    ''' </summary>
    Private Sub GetData()
        ' Stops half-filled controls from being copied back while SetData is running.
        If Me.IsSettingData Then
            Exit Sub
        End If
        GetDataBasicInfo()
        GetDataM_HtsB06x09()
        GetDataM_HtsB06x10()
    End Sub

    Private Sub GetDataBasicInfo()
        BasicInfoData.M_HtsBasicInfo(0).NShikenKenkyuhi = HtsCommon.GetNValue(txtShikenKenkyuhi)
        BasicInfoData.M_HtsBasicInfo(0).NTokubetsuKenkyuhiIgai = HtsCommon.GetNValue(txtTokubetsuKenkyuhiIgai)
    End Sub

    Private Sub GetDataM_HtsB06x09()
        With B06x09Data.M_HtsB06x09(0)
            .SetsuritsuJigyonendoKbn = Me.chkSetsuritsuJigyonendoKbn.Checked
        End With
    End Sub

    ''' <summary>
    ''' Only the first deduction amount, the tax amount and its overwrite flag are read back. The
    ''' other fields filled by SetDataM_HtsB06x10 are written from the row but never read from the
    ''' controls.
    ''' </summary>
    Private Sub GetDataM_HtsB06x10()
        With B06x10Data.M_HtsB06x10(0)
            .NKojoTaishoTokubetsuShikenKenkyuhiGaku = HtsCommon.GetNValue(txtKojoTaishoTokubetsuShikenKenkyuhiGaku)
            .NTokiHojinzeigaku = HtsCommon.GetNValue(txtTokiHojinzeigaku)
            .TokiHojinzeigakuKbn = txtTokiHojinzeigaku.IsOverWrite
        End With
    End Sub

#End Region

#Region "フォームの設定"

    ''' <summary>
    ''' F8キーを操作可能にする(株主)
    ''' </summary>
    Private Sub EstablishFunctionButtonKabunushi()
        UclBaseFunction.F8Enabled = True
        UclBaseFunction.F8KeyText = "法人税額"
    End Sub

    ''' <summary>
    ''' F8キーを操作不能にする(株主)
    ''' </summary>
    Private Sub CancellationFunctionButtonKabunushi()
        UclBaseFunction.F8KeyText = ""
        UclBaseFunction.F8Enabled = False
    End Sub

#End Region

#Region "計算処理"
    ''' <summary>
    ''' 初期表示時に計算を行う
    ''' </summary>
    Private Sub CalcControl()
        ' Sends the whole return data, converted to a DataSet, to the gateway and merges the
        ' result into ShinkokushoInputData. Unlike CalcBeppyo, it neither reads nor refreshes the
        ' controls.
        Dim wDs As DataSet = New HtsB06x10CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(wDs, Me.ShinkokushoInputData)
        wDs.Dispose()
    End Sub

    ''' <summary>
    ''' 別表を計算する
    ''' </summary>
    Private Sub CalcBeppyo()
        ' Current edits must reach the data rows first, because the gateway works only on
        ' ShinkokushoInputData.
        GetData()

        Dim wDs As DataSet = New HtsB06x10CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(wDs, Me.ShinkokushoInputData)
        ' Redisplays every computed value, including the tax amount unless it is in overwrite
        ' mode, before the result DataSet is disposed.
        SetData()
        wDs.Dispose()
    End Sub

#End Region

End Class

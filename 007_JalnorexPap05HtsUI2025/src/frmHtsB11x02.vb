' The form runs one tree page of a return-input screen. It copies the first M_HtsB11x02 row of the
' shared HtsData into text boxes and a calculation-basis combo box, and copies edits back into
' that row. It sends the whole input data to HtsB11x02CalcLogicGW for recalculation and shows the
' merged result. Edit handlers follow a fixed order: GetData, a gateway call,
' HtsCommon.SetCalcData, then SetData. IsSettingData is shared state: SetData raises it while
' writing controls, so GetData and the combo handler skip their work in that window.
' PageAfterSelect recalculates on entry, and PageBeforeSelect saves through CalcControl on exit.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsB11x02Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB11x02
    Inherits frmHtsTreePageBase

#Region "コントロール"
#End Region

#Region "イベント"
    ''' <summary>
    ''' 入力項目の検証後
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtInput_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtHempinUriageDaka.Validated, _
        txtHempinBaibaiTotal.Validated, _
        txtBaibaiUriageDaka.Validated, _
        txtBaibaiUriageGenka.Validated, _
        txtTokiKuriireGaku.Validated, _
        txtKuriireLimitUrikakeKijunTotal.Validated, _
        txtKuriireLimitUriageKijunTotal.Validated
        ' All seven input boxes share this handler, and CalcBeppyoHtsB11x02 checks their Modified
        ' flags, so leaving an unchanged box calls no gateway.
        CalcBeppyoHtsB11x02()
    End Sub

    ''' <summary>
    ''' 算出基準の選択変更時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboCalcKijun_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCalcKijun.SelectedIndexChanged
        Dim calcLogic As New HtsB11x02CalcLogicGW
        Dim ds As New DataSet()

        Try
            ' If nothing is selected, the cast yields Nothing and reading Value throws, which
            ' lands in the Catch block below as an error message.
            Dim selItem As String = CType(cboCalcKijun.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value
            ' Item value "1" is the receivables basis and "2" is the sales basis; GetDataB11x02x
            ' stores these as codes '0' and '1'.
            If selItem = "1" Then
                '売掛金基準
                ChangeKasseiHikassei(True, False)
            ElseIf selItem = "2" Then
                '売上高基準
                ChangeKasseiHikassei(False, True)
            Else
                ' Any other value passes True for both flags, so ChangeKasseiHikassei clears both
                ' groups' boxes and enables both groups.
                ChangeKasseiHikassei(True, True)
            End If

            ' SetDataB11x02x sets SelectedIndex while IsSettingData is True, so a selection made
            ' by SetData only toggles enablement here and does not re-read controls or
            ' recalculate.
            If Not IsSettingData Then
                GetData()
                ds = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
                '計算終了処理
                HtsCommon.SetCalcData(ds, ShinkokushoInputData)
                ds = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
                HtsCommon.SetCalcData(ds, ShinkokushoInputData)
                ' SetData shows the twice-calculated row and raises IsSettingData while doing so.
                SetData()
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ds.Dispose()
            ds = Nothing
            calcLogic = Nothing
        End Try
    End Sub
#End Region

#Region "プロパティー"
    ''' <summary>
    ''' HtsShinkokushoInputData型のHtsData
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' The base page's HtsData is exposed as HtsShinkokushoInputData so every method here
            ' can reach the HtsB11x02Data table directly.
            Return HtsData
        End Get
    End Property
#End Region

#Region "画面表示時"
    ''' <summary>
    ''' 画面表示時
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Recalculation and display happen only when a row exists; with an empty table the
            ' controls keep their contents until GetDataB11x02x creates the row.
            If ShinkokushoInputData IsNot Nothing AndAlso _
               ShinkokushoInputData.HtsB11x02Data IsNot Nothing AndAlso _
               0 < ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02.Count Then

                'すべての添付書類の計算処理のみ実施
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                ' SetData runs after every attached form has been calculated, so this page shows
                ' values computed across all of them.
                SetData()
            End If

            ' F9 is enabled on entry and disabled again by PageBeforeSelect when the page is left
            ' after a save.
            txtHempinUriageDaka.Select()
            SetF9KeyEnable()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "画面非表示時"
    ''' <summary>
    ''' 画面非表示時
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' When PageCheck returns True, the function returns True at once, skipping the save
            ' and leaving F9 enabled; every other path, including a caught exception, reaches End
            ' Function and returns False.
            If PageCheck() Then
                Return True
            End If

            ' PageSave reads the controls into the row and runs CalcControl on the result.
            PageSave()

            SetF9KeyDisable()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function
#End Region

#Region "データセット"
    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag stays True for the whole write, so the combo's SelectedIndexChanged and GetData
        ' see it; if SetDataB11x02x throws, the flag is left True.
        IsSettingData = True

        SetDataB11x02x()

        IsSettingData = False

    End Sub
#End Region

#Region "ヘンピン申告"
    ''' <summary>
    ''' ヘンピン申告
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB11x02x()

        ' With no row, every control keeps its current value.
        If 0 >= ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02.Count Then
            Return
        End If
        '共通情報を表示
        Dim dataRow As M_HtsB11x02Row = ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02(0)

        ' A null basis code leaves the combo and both limit groups unchanged. Code "0" selects
        ' index 0, and any other code selects index 1.
        If Not dataRow.IsKuriireLimitCalcKijunKbnNull Then
            If dataRow.KuriireLimitCalcKijunKbn = "0" Then
                cboCalcKijun.SelectedIndex = 0
                '限度額算出基準である売掛金を表示する
                HtsCommon.SetNValue(txtKuriireLimitUrikakeKijunTotal, dataRow.NKuriireLimitUrikakeKijunTotal)
                ' The single NKuriireLimitKijunLimitGakuBunshi column fills the numerator box of
                ' whichever group is shown.
                HtsCommon.SetNValue(txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi, dataRow.NKuriireLimitKijunLimitGakuBunshi)
                HtsCommon.SetNValue(txtKuriireLimitUrikakeKijunLimitGaku, dataRow.NKuriireLimitUrikakeKijunLimitGaku)
            Else
                cboCalcKijun.SelectedIndex = 1
                '限度額算出基準である売上高を表示する
                HtsCommon.SetNValue(txtKuriireLimitUriageKijunTotal, dataRow.NKuriireLimitUriageKijunTotal)
                HtsCommon.SetNValue(txtKuriireLimitUriageKijunLimitGakuNoteBunshi, dataRow.NKuriireLimitKijunLimitGakuBunshi)
                HtsCommon.SetNValue(txtKuriireLimitUriageKijunLimitGaku, dataRow.NKuriireLimitUriageKijunLimitGaku)
            End If
        End If

        ' These values are written whatever the basis. The rate, profit and excess boxes written
        ' here are not read by GetDataB11x02x, so they only display calculated results.
        HtsCommon.SetNValue(txtHempinUriageDaka, dataRow.NHempinUriageDaka)                             ' ヘンピン売上高
        HtsCommon.SetNValue(txtHempinBaibaiTotal, dataRow.NHempinBaibaiTotal)                           ' ヘンピン売買計
        HtsCommon.SetNValue(txtHempinRitsu, dataRow.NHempinRitsu)                                       ' ヘンピン率
        HtsCommon.SetNValue(txtBaibaiUriageDaka, dataRow.NBaibaiUriageDaka)                             ' 売買高（売上高）
        HtsCommon.SetNValue(txtBaibaiUriageGenka, dataRow.NBaibaiUriageGenka)                           ' 売買高（売上原価）
        HtsCommon.SetNValue(txtBaibaiSashihikiRieki, dataRow.NBaibaiSashihikiRieki)                     ' 売買差引利益
        HtsCommon.SetNValue(txtBaibaiRiekiRitsu, dataRow.NBaibaiRiekiRitsu)                             ' 売買利益率
        HtsCommon.SetNValue(txtTokiKuriireGaku, dataRow.NTokiKuriireGaku)                               ' 当期繰入額
        HtsCommon.SetNValue(txtKuriireLimitChokaGaku, dataRow.NKuriireLimitChokaGaku)                   ' 繰入限度超過額

        dataRow = Nothing

    End Sub
#End Region

#Region "データの取得（デリゲート）"
    ''' <summary>
    ''' データの取得（デリゲート）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        Try

            ' Return Nothing in a Boolean function yields False, as does falling off the end, so
            ' PageSave returns False on every path.
            If ShinkokushoInputData Is Nothing Then
                Return Nothing
            End If

            GetData()

            ' CalcControl runs once, and SetData is not called afterwards, so the result goes into
            ' the data but the controls are not refreshed from it.
            CalcControlHtsB11x02()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region "データの取得"
    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' The return stops the controls from being read back into the row while SetData is still
        ' writing them.
        If IsSettingData = True Then
            'データセット中の場合は、何もせずに処理終了
            Return
        End If

        GetDataB11x02x()

    End Sub
#End Region

#Region "ヘンピン申告"
    ''' <summary>
    ''' ヘンピン申告
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB11x02x()

        Dim dataRow As M_HtsB11x02Row
        If 0 = ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02.Count Then
            dataRow = ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02.NewM_HtsB11x02Row
            dataRow.JimushoID = UserContext.JimushoID
            dataRow.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            dataRow = ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02(0)
        End If


        'Add 2013/05/31 電子化によるヘンピン計算基準の追加対応 Start
        If cboCalcKijun.SelectedItem IsNot Nothing Then
            ' Only item values "1" and "2" change the stored code; any other item, or no
            ' selection, keeps the row's existing code.
            Dim selItem As String = CType(cboCalcKijun.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value
            If selItem = "1" Then
                'ヘンピン算出基準＝売掛金
                dataRow.NKuriireLimitCalcKijunKbn = "0"c

            ElseIf selItem = "2" Then
                'ヘンピン算出基準＝売上高
                dataRow.NKuriireLimitCalcKijunKbn = "1"c
            End If
        End If
        'Add 2013/05/31 電子化によるヘンピン計算基準の追加対応 End

        dataRow.NHempinUriageDaka = HtsCommon.GetNValue(txtHempinUriageDaka)                             ' ヘンピン売上高
        dataRow.NHempinBaibaiTotal = HtsCommon.GetNValue(txtHempinBaibaiTotal)                           ' ヘンピン売買計
        dataRow.NBaibaiUriageDaka = HtsCommon.GetNValue(txtBaibaiUriageDaka)                             ' 売買高（売上高）
        dataRow.NBaibaiUriageGenka = HtsCommon.GetNValue(txtBaibaiUriageGenka)                           ' 売買高（売上原価）
        dataRow.NTokiKuriireGaku = HtsCommon.GetNValue(txtTokiKuriireGaku)                               ' 当期繰入額
        ' Both total boxes are read whatever the basis. The inactive one was cleared by
        ' ChangeKasseiHikassei, so its column gets whatever GetNValue returns for an empty box.
        dataRow.NKuriireLimitUrikakeKijunTotal = HtsCommon.GetNValue(txtKuriireLimitUrikakeKijunTotal)   '売掛金計
        dataRow.NKuriireLimitUriageKijunTotal = HtsCommon.GetNValue(txtKuriireLimitUriageKijunTotal)     '売上計


        ' Count is checked again; it is still zero only for the newly built row, so that row is
        ' added once.
        If 0 = ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02.Count Then
            ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02.AddM_HtsB11x02Row(dataRow)
        End If
        dataRow = Nothing

    End Sub
#End Region

#Region "制御計算処理"
    ''' <summary>
    ''' 制御計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB11x02()
        Dim calcLogic As New HtsB11x02CalcLogicGW
        Dim ds As New DataSet()

        ' The whole input data is converted and sent, not only this page's table. SetCalcData then
        ' writes the returned set back into ShinkokushoInputData.
        ds = calcLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        '計算終了処理
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing
        calcLogic = Nothing

    End Sub
#End Region

#Region "別票計算処理"
    ''' <summary>
    ''' 別票計算処理
    ''' </summary>
    ''' <remarks>
    ''' 別票の項目を変更したときに実行
    ''' </remarks>
    Private Sub CalcBeppyoHtsB11x02()
        'UPDATE 2013/5/30 値が変更されたときのみロジックが動くように修正 START
        '入力項目が変更されたとき
        If Me.txtHempinUriageDaka.Modified OrElse Me.txtHempinBaibaiTotal.Modified OrElse
        Me.txtBaibaiUriageDaka.Modified OrElse Me.txtBaibaiUriageGenka.Modified OrElse Me.txtTokiKuriireGaku.Modified OrElse _
        Me.txtKuriireLimitUriageKijunTotal.Modified OrElse Me.txtKuriireLimitUrikakeKijunTotal.Modified Then

            ' One modified box triggers a full pass. For example, editing only 当期繰入額 still
            ' re-reads all seven inputs and recalculates once.
            Dim calcLogic As New HtsB11x02CalcLogicGW
            Dim ds As New DataSet()

            GetData()
            ' The first pass is merged before the second call, so the second call sees the first
            ' pass's computed values.
            ds = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            '計算終了処理
            HtsCommon.SetCalcData(ds, ShinkokushoInputData)

            '項目値のみ変動に伴って再計算が必要な項目をイベントハンドラーを発生させないように再度計算
            ds = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            HtsCommon.SetCalcData(ds, ShinkokushoInputData)

            ' SetData redraws every control from the row after the second merge.
            SetData()

            ds.Dispose()
            ds = Nothing
            calcLogic = Nothing
            'Modified Flag をクリア
            Me.txtHempinUriageDaka.Modified = False
            Me.txtHempinBaibaiTotal.Modified = False
            Me.txtBaibaiUriageDaka.Modified = False
            Me.txtBaibaiUriageGenka.Modified = False
            Me.txtTokiKuriireGaku.Modified = False
            Me.txtKuriireLimitUriageKijunTotal.Modified = False
            Me.txtKuriireLimitUrikakeKijunTotal.Modified = False
            'UPDATE 2013/5/30 値が変更されたときのみロジックが動くように修正 END
        End If
    End Sub
#End Region

#Region "別票計算処理(コンボボックス)"
    ''' <summary>
    ''' 別票計算処理
    ''' </summary>
    ''' <remarks>
    ''' 別票の項目を変更したときに実行
    ''' </remarks>
    Private Sub CalcBeppyoCboHtsB11x02()

        ' This variant makes a single CalcBeppyo pass, while the combo and text-box handlers make
        ' two.
        Dim calcLogic As New HtsB11x02CalcLogicGW
        Dim ds As New DataSet()

        ' GetData returns early while IsSettingData is True, so a call made during SetData sends
        ' the row unchanged.
        GetData()
        ds = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        '計算終了処理
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        SetData()
        ds.Dispose()
        ds = Nothing
        calcLogic = Nothing

    End Sub
#End Region

#Region " 入力制御ヘルパー "


#Region " 選択する算出基準に応じて入力制御を行う "
    ''' <summary>
    ''' 選択する算出基準に応じて入力制御を行う.
    ''' </summary>
    ''' <param name="urikakeFlg">売掛金入力項目の有効/無効</param>
    ''' <param name="uriageFlg">売上金の有効/無効</param>
    ''' <remarks></remarks>
    Private Sub ChangeKasseiHikassei(ByVal urikakeFlg As Boolean _
                                             , ByVal uriageFlg As Boolean)

        '売掛金判定
        If urikakeFlg = True Then '売掛金の時
            '値をクリア
            txtKuriireLimitUriageKijunTotal.Clear()
            ' Clearing targets the opposite group: urikakeFlg True wipes the sales-basis boxes, so
            ' the next GetData stores empty values for them.
            txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Clear()
            txtKuriireLimitUriageKijunLimitGaku.Clear()
        End If

        '売上金判定
        If uriageFlg = True Then '売上金の時
            '値をクリア
            txtKuriireLimitUrikakeKijunTotal.Clear()
            ' Mirror case: uriageFlg True wipes the receivables-basis boxes, and passing True for
            ' both flags wipes both groups.
            txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Clear()
            txtKuriireLimitUrikakeKijunLimitGaku.Clear()
        End If

        '売掛金★
        '売掛金
        UIUtil.SetEnable(lblKuriireLimitUrikakeKijunTotal, urikakeFlg, UIUtil.TextState.Default)
        '円 (ナンバーラベル)
        UIUtil.SetEnable(lblKuriireLimitUrikakeKijunTotalNo, urikakeFlg, UIUtil.TextState.Default)
        '数値
        UIUtil.SetEnable(txtKuriireLimitUrikakeKijunTotal, urikakeFlg, UIUtil.TextState.Default)

        '限度額
        UIUtil.SetEnable(lblKuriireLimitUrikakeKijunLimitGaku, urikakeFlg, UIUtil.TextState.Default)
        '注釈
        UIUtil.SetEnable(lblKuriireLimitUrikakeKijunLimitGakuNote, urikakeFlg, UIUtil.TextState.Default)
        '分子
        UIUtil.SetEnable(txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi, urikakeFlg, UIUtil.TextState.Writable)
        '線
        UIUtil.SetEnable(linKuriireLimitUrikakeKijunLimitGakuNoteDivide, urikakeFlg, UIUtil.TextState.Default)
        '分母ラベル
        UIUtil.SetEnable(lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo, urikakeFlg, UIUtil.TextState.Default)
        'その額
        UIUtil.SetEnable(lblKuriireLimitUrikakeKijunLimitGakuNo, urikakeFlg, UIUtil.TextState.Default)
        '数値
        UIUtil.SetEnable(txtKuriireLimitUrikakeKijunLimitGaku, urikakeFlg, UIUtil.TextState.Writable)

        '売上金★
        '売上金
        UIUtil.SetEnable(lblKuriireLimitUriageKijunTotal, uriageFlg, UIUtil.TextState.Default)
        '円
        UIUtil.SetEnable(lblKuriireLimitUriageKijunTotalNo, uriageFlg, UIUtil.TextState.Default)
        '数値
        UIUtil.SetEnable(txtKuriireLimitUriageKijunTotal, uriageFlg, UIUtil.TextState.Default)

        '限度額
        UIUtil.SetEnable(lblKuriireLimitUriageKijunLimitGaku, uriageFlg, UIUtil.TextState.Default)
        '注釈
        UIUtil.SetEnable(lblKuriireLimitUriageKijunLimitGakuNote, uriageFlg, UIUtil.TextState.Default)
        '分子
        UIUtil.SetEnable(txtKuriireLimitUriageKijunLimitGakuNoteBunshi, uriageFlg, UIUtil.TextState.Writable)
        '線
        UIUtil.SetEnable(linKuriireLimitUriageKijunLimitGakuNoteDivide, uriageFlg, UIUtil.TextState.Default)
        '分母
        UIUtil.SetEnable(lblKuriireLimitUriageKijunLimitGakuNoteBumbo, uriageFlg, UIUtil.TextState.Default)
        'その額
        UIUtil.SetEnable(lblKuriireLimitUriageKijunLimitGakuNo, uriageFlg, UIUtil.TextState.Default)
        '数値
        UIUtil.SetEnable(txtKuriireLimitUriageKijunLimitGaku, uriageFlg, UIUtil.TextState.Writable)

    End Sub
#End Region

#End Region

End Class

' Shows and edits a per-prefecture tax calculation table held in ShinkokushoInputData, one
' prefecture at a time. SetcboToDoFuKen fills the prefecture combo from the office list. Changing
' the selection saves the screen into the prefecture that was shown, then shows the new one.
' GetDataC06x14 copies the text boxes into the M_HtsC06x14 row that SetcboToDoFuKenData finds by
' newToDoFuKenName. When an edited rate or amount box is validated, CalcBeppyoHtsC06x14 moves the
' screen into the data, recalculates through a service gateway and redisplays the results, and
' SetControlsStateByJigyoYoshiki disables one group of rows depending on flags in the basic info
' row.
Imports Jalnorex.Pap05.Framework.UI
Imports DataTable = System.Data.DataTable
Imports DataRow = System.Data.DataRow
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsC06x14
    Inherits frmHtsTreePageBase

#Region "コントロール定義"
#End Region

#Region "変数定義"
    ''' <summary>
    ''' 選択中の都道府県情報を保持する変数
    ''' </summary>
    Private Structure toDoFuKenType
        ''' <summary>
        ''' Holds the combo SelectedIndex of the prefecture now on screen; -1, set by
        ''' SetcboToDoFuKen, means none has been shown yet, and cboToDoFuKen_SelectedIndexChanged
        ''' then skips saving.
        ''' </summary>
        Dim editRow As Integer       '編集行
        Dim code As String      '都道府県コード
        Dim name As String      '都道府県名
    End Structure
#End Region

#Region "Initialize&Show"
#Region "データセット"
    ''' <summary>
    ''' データの取得
    ''' </summary>
    Private Sub GetDataC06x14()

        'メイン行の追加
        Dim drC06x14 As HtsC06x14Data.M_HtsC06x14Row = SetcboToDoFuKenData()

        ' The row is Nothing when no prefecture is selected or the table has no row with that
        ' name, and in that case no screen value is written anywhere.
        If drC06x14 IsNot Nothing Then

            '一番最初にレイアウト読込で１行設定されている行に対してデータがない場合
            If drC06x14.Table.Rows.Count = 0 Then
                Exit Sub

            End If

            ' Each amount is read through HtsCommon.GetNValue and written into the row named by
            ' newToDoFuKenName, so this must run before that name moves to another prefecture.
            drC06x14.NShotokuGakuTotal = HtsCommon.GetNValue(txtShotokuTotalShotokuwari)
            drC06x14.NNen400ikaShotokuwari = HtsCommon.GetNValue(txt400ikaShotokuwari)

            drC06x14.NNen400ikaZeiritsu = HtsCommon.GetNValue(txt400ikaZeiritsu)
            ' The Kbn columns store each rate box's IsOverWrite state next to its value, so the
            ' data records whether the box was in overwrite state when saved.
            drC06x14.NNen400ikaZeiritsuKbn = txt400ikaZeiritsu.IsOverWrite
            drC06x14.NNen400ikaKijunhojin = HtsCommon.GetNValue(txt400ikaKijunhouzin)

            drC06x14.NNen800ikaShotokuwari = HtsCommon.GetNValue(txt800ikaShotokuwari)

            drC06x14.NNen800ikaZeiritsu = HtsCommon.GetNValue(txt800ikaZeiritsu)
            drC06x14.NNen800ikaZeiritsuKbn = txt800ikaZeiritsu.IsOverWrite
            drC06x14.NNen800ikaKijunhojin = HtsCommon.GetNValue(txt800ikaKijunhouzin)

            drC06x14.NNen800ChoShotokuwari = HtsCommon.GetNValue(txt800choShotokuwari)

            drC06x14.NNen800ChoZeiritsu = HtsCommon.GetNValue(txt800choZeiritsu)
            drC06x14.NNen800ChoZeiritsuKbn = txt800choZeiritsu.IsOverWrite
            drC06x14.NNen800ChoKijunhojin = HtsCommon.GetNValue(txt800choKijunhouzin)

            drC06x14.NShotokuwariTotal = HtsCommon.GetNValue(txtTotalShotokuwari)

            drC06x14.NKijunhojinTotal = HtsCommon.GetNValue(txtTotalKijunhouzin)

            drC06x14.NKeigenShotokuwari = HtsCommon.GetNValue(txtKeigenShotokuwari)

            drC06x14.NKeigenZeiritsu = HtsCommon.GetNValue(txtKeigenZeiritsu)
            drC06x14.NKeigenZeiritsuKbn = txtKeigenZeiritsu.IsOverWrite

            drC06x14.NKeigenKijunhojin = HtsCommon.GetNValue(txtKeigenKijunhouzin)

            drC06x14.NShunyugakuTotal = HtsCommon.GetNValue(txtShunyuTotal)
            drC06x14.NShunyugakuShunyuwari = HtsCommon.GetNValue(txtShunyuShunyuwari)

            ' txtShunyuZeiritsu's value is stored without a Kbn column, unlike the other rate
            ' boxes saved here.
            drC06x14.NShunyugakuZeiritsu = HtsCommon.GetNValue(txtShunyuZeiritsu)

            drC06x14.NShunyugakuKijunhojin = HtsCommon.GetNValue(txtShunyuKijunhouzin)

            drC06x14.NJigyoShunyugakuTotal = HtsCommon.GetNValue(txtJigyoShunyugakuTotal)
            drC06x14.NJigyoShunyugakuShunyuwari = HtsCommon.GetNValue(txtJigyoShunyugakuShunyuwari)

            drC06x14.NJigyoShunyugakuZeiritsu = HtsCommon.GetNValue(txtJigyoShunyugakuZeiritsu)

            ' The business-revenue fields are copied even when SetControlsStateByJigyoYoshiki has
            ' disabled their boxes, so the stored values follow whatever those boxes hold.
            drC06x14.NJigyoShunyugakuZeiritsuKbn = txtJigyoShunyugakuZeiritsu.IsOverWrite

            drC06x14.NJigyoShunyugakuKijunhojin = HtsCommon.GetNValue(txtJigyoShunyugakuKijunhojin)

        End If

    End Sub

#End Region

#End Region

#Region "Calc"
    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x14()
        ' Returns at once while IsSettingData is True, so during that time nothing is saved,
        ' recalculated or redisplayed.
        If IsSettingData Then
            Exit Sub
        End If

        Dim serviceGateway As HtsC06x14CalcLogicGW = New HtsC06x14CalcLogicGW()
        Dim retDataSet As DataSet = New DataSet()

        ' GetData must come first because CalcBeppyo works only on the DataSet built from
        ' ShinkokushoInputData, not on the controls; without it the latest edit would not be part
        ' of the calculation.
        GetData()

        ' The whole input data is converted to a DataSet and sent with UserContext, and the
        ' returned DataSet carries the calculated values.
        retDataSet = serviceGateway.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' SetCalcData copies the results back into ShinkokushoInputData, and SetData then redraws
        ' the screen from it, so the computed boxes show the new values.
        HtsCommon.SetCalcData(retDataSet, ShinkokushoInputData)

        SetData()

        retDataSet.Dispose()
        retDataSet = Nothing
        serviceGateway = Nothing
    End Sub
#End Region

#Region "Control Event"
    ''' <summary>
    ''' 都道府県コンボのSelectedIndexChanged
    ''' </summary>
    Private Sub cboToDoFuKen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToDoFuKen.SelectedIndexChanged

        '一覧の先頭行が空しか存在しない場合は更新せず
        If nowToDoFuKen.editRow >= 0 Then
            ' Saving happens before editRow and newToDoFuKenName are replaced, so the values on
            ' screen go to the prefecture that was shown; on the first selection editRow is still
            ' -1 and nothing is saved.
            GetData()
        End If

        '新しい都道府県の情報を設定
        nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
        ' SetcboToDoFuKenData filters on newToDoFuKenName, so from here on, data lookups target
        ' the newly chosen prefecture.
        newToDoFuKenName = cboToDoFuKen.Value

        ' SetData then fills the screen from the new prefecture's data.
        SetData()
    End Sub
#End Region

#Region "Private Method"

#Region "コンボボックス設定"
    ''' <summary>
    ''' 画面左上の自治体のコンボボックスへの設定処理
    ''' </summary>
    Private Sub SetcboToDoFuKen()

        ' コンボボックスクリア
        cboToDoFuKen.Clear()
        cboToDoFuKen.Items.Clear()

        Dim row As DataRow() = Nothing
        Dim drCurr As HtsC06Data.M_HtsC06Row
        Dim drCurrSono2 As HtsC06Sono2Data.M_HtsC06Sono2Row

        Dim jigyoshoList As ArrayList = New ArrayList
        Dim drJigyosho As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        ' Offices are walked in ascending JigyoshoNumber order, so the combo lists prefectures in
        ' the order of their first office; for office 1 in A, office 2 in B and office 3 in A, the
        ' items are A then B.
        For Each drJigyosho In ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select("", "JigyoshoNumber ASC")
            ' Only display rows whose ChohyoSakuseiKbn is TRUE qualify, so the prefecture of an
            ' office without such a row never reaches the combo.
            Dim selectText As String = String.Format("TodofukenName = '{0}' AND ChohyoSakuseiKbn = TRUE", drJigyosho.Todoufuken)

            ' JigyoYoshikiKbn of the first basic info row picks the source: "0" reads M_HtsC06 and
            ' any other value reads M_HtsC06Sono2, after which both branches do the same thing.
            ' The basic info table must hold at least one row.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                'M_表示関連のテーブルから都道府県の名前を取得
                row = ShinkokushoInputData.HtsC06Data.M_HtsC06.Select(selectText)
                ' Only the first matching display row is used for each office.
                If row.Length > 0 Then
                    drCurr = CType(row(0), HtsC06Data.M_HtsC06Row)
                    ' すでに追加済みの場合はコンボボックスへの設定をスキップ
                    If jigyoshoList.IndexOf(drCurr.TodofukenName) < 0 Then
                        cboToDoFuKen.Items.Add(drCurr.TodofukenName)
                        jigyoshoList.Add(drCurr.TodofukenName)
                    End If
                End If
            Else
                'M_表示関連のテーブルから都道府県の名前を取得
                row = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Select(selectText)
                If row.Length > 0 Then
                    drCurrSono2 = CType(row(0), HtsC06Sono2Data.M_HtsC06Sono2Row)
                    ' すでに追加済みの場合はコンボボックスへの設定をスキップ
                    If jigyoshoList.IndexOf(drCurrSono2.TodofukenName) < 0 Then
                        cboToDoFuKen.Items.Add(drCurrSono2.TodofukenName)
                        jigyoshoList.Add(drCurrSono2.TodofukenName)
                    End If
                End If
            End If
        Next
        jigyoshoList = Nothing

        '初期値にセットする
        cboToDoFuKen.SelectedIndex = -1
        nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
        ' newToDoFuKenName takes whatever value the combo reports with nothing selected, and
        ' SetcboToDoFuKenData builds its filter from it.
        newToDoFuKenName = cboToDoFuKen.Value

    End Sub

    ''' <summary>
    ''' selectedValueの値により一致する行データを返す
    ''' </summary>
    Private Function SetcboToDoFuKenData() As HtsC06x14Data.M_HtsC06x14Row

        Dim drCurr As HtsC06x14Data.M_HtsC06x14Row = Nothing
        Dim selectText As String

        selectText = String.Format("TodofukenName = '{0}'", newToDoFuKenName.TrimEnd())
        Dim row As DataRow() = ShinkokushoInputData.HtsC06x14Data.M_HtsC06x14.Select(selectText)

        If row.Length > 0 Then
            drCurr = CType(row(0), HtsC06x14Data.M_HtsC06x14Row)
        End If

        Return drCurr

    End Function

#End Region

#Region "Validated"

    ''' <summary>
    ''' Recalculation runs only when the box was edited. Modified is cleared after the
    ''' recalculation, so leaving the box again without another edit does not repeat it. Every
    ''' handler in this region follows the same pattern.
    ''' </summary>
    Private Sub txt400ikaZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt400ikaZeiritsu.Validated
        If txt400ikaZeiritsu.Modified Then
            CalcBeppyoHtsC06x14()
            txt400ikaZeiritsu.Modified = False
        End If
    End Sub

    Private Sub txt800ikaZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt800ikaZeiritsu.Validated
        If txt800ikaZeiritsu.Modified Then
            CalcBeppyoHtsC06x14()
            txt800ikaZeiritsu.Modified = False
        End If
    End Sub
    Private Sub txt800choZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt800choZeiritsu.Validated
        If txt800choZeiritsu.Modified Then
            CalcBeppyoHtsC06x14()
            txt800choZeiritsu.Modified = False
        End If
    End Sub

    Private Sub txtKeigenZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKeigenZeiritsu.Validated
        If txtKeigenZeiritsu.Modified Then
            CalcBeppyoHtsC06x14()
            txtKeigenZeiritsu.Modified = False
        End If
    End Sub

    Private Sub txtShunyuZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShunyuZeiritsu.Validated
        If txtShunyuZeiritsu.Modified Then
            CalcBeppyoHtsC06x14()
            txtShunyuZeiritsu.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Besides the rate boxes above, the revenue total and revenue-share boxes also start a
    ''' recalculation when they are validated after an edit.
    ''' </summary>
    Private Sub txtShunyuTotal_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShunyuTotal.Validated
        If txtShunyuTotal.Modified Then
            CalcBeppyoHtsC06x14()
            txtShunyuTotal.Modified = False
        End If
    End Sub

    Private Sub txtShunyuShunyuwari_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShunyuShunyuwari.Validated
        If txtShunyuShunyuwari.Modified Then
            CalcBeppyoHtsC06x14()
            txtShunyuShunyuwari.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' The business-revenue boxes trigger recalculation the same way, though
    ''' SetControlsStateByJigyoYoshiki disables them when JigyoYoshikiKbn is "0".
    ''' </summary>
    Private Sub txtJigyoShunyugakuTotal_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJigyoShunyugakuTotal.Validated
        If txtJigyoShunyugakuTotal.Modified Then
            CalcBeppyoHtsC06x14()
            txtJigyoShunyugakuTotal.Modified = False
        End If
    End Sub

    Private Sub txtJigyoShunyugakuShunyuwari_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJigyoShunyugakuShunyuwari.Validated
        If txtJigyoShunyugakuShunyuwari.Modified Then
            CalcBeppyoHtsC06x14()
            txtJigyoShunyugakuShunyuwari.Modified = False
        End If
    End Sub

    Private Sub txtJigyoShunyugakuZeiritsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJigyoShunyugakuZeiritsu.Validated
        If txtJigyoShunyugakuZeiritsu.Modified Then
            CalcBeppyoHtsC06x14()
            txtJigyoShunyugakuZeiritsu.Modified = False
        End If
    End Sub


#End Region

#Region "連結表示時無効処理"
    ''' <summary>
    ''' 連結表示時無効処理
    ''' </summary>
    Private Sub SetControlsStateByJigyoYoshiki()

        ' "0" is tested first, so when JigyoYoshikiKbn is "0" the DenkiKyokyuGyoKbn flag is not
        ' consulted. When neither condition holds, no control is changed, and nothing here
        ' re-enables a control.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            ' This branch disables only the business-revenue row and its labels; the income-based
            ' rows stay as they are.
            lblShunyuwari3.Enabled = False
            lblJigyoShunyugakuTotal.Enabled = False
            lblKouban9.Enabled = False
            UIUtil.SetEnable(txtJigyoShunyugakuTotal, False, UIUtil.TextState.Normal)
            lblJigyoShunyugaku.Enabled = False
            lblKouban10.Enabled = False
            UIUtil.SetEnable(txtJigyoShunyugakuShunyuwari, False, UIUtil.TextState.Normal)
            ' UseOverWrite is switched off before the box is disabled, so the disabled rate box is
            ' left without overwrite use. Every rate box in the other branch is handled in the
            ' same order.
            txtJigyoShunyugakuZeiritsu.UseOverWrite = False
            UIUtil.SetEnable(txtJigyoShunyugakuZeiritsu, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtJigyoShunyugakuKijunhojin, False, UIUtil.TextState.Normal)

        ElseIf ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
            '対象の法人（ＭＡＩＮ）の事業者区分の値が「電気供給業（その他）」の場合、次の項目を無効にする。
            lblShotokuZei.Enabled = False                                                                            '所得税額　(根拠4)　通算法規定額
            ' JalnorexLabel controls go through UIUtil.SetEnable like the editors, while
            ' JalnorexTransparentLabel controls are switched with Enabled directly.
            UIUtil.SetEnable(lblShotokuTotal, False, UIUtil.TextState.Normal)                                        '所得金額　計　合計欄
            ' This branch disables the income-based rows: the income total, the three income
            ' bands, the A and B totals and the reduced-rate transfer row. The revenue rows stay
            ' as they are.
            lblKouban1.Enabled = False                                                                               '④項数
            UIUtil.SetEnable(txtShotokuTotalShotokuwari, False, UIUtil.TextState.Normal)                             '所得割額　計　所得割額欄
            UIUtil.SetEnable(lblNen400ika, False, UIUtil.TextState.Normal)                                           '（うち年400万円以下の金額）　適用区分
            lblKouban2.Enabled = False                                                                               '④項数
            UIUtil.SetEnable(txt400ikaShotokuwari, False, UIUtil.TextState.Normal)                                   '（うち年400万円以下の金額）　所得割額欄
            txt400ikaZeiritsu.UseOverWrite = False                                                                   '（うち年400万円以下の金額）　税率欄
            UIUtil.SetEnable(txt400ikaZeiritsu, False, UIUtil.TextState.Normal)                                      '（うち年400万円以下の金額）　税率欄
            UIUtil.SetEnable(txt400ikaKijunhouzin, False, UIUtil.TextState.Normal)                                   '（うち年400万円以下の金額）　基準法人税額
            UIUtil.SetEnable(lblNen800ika, False, UIUtil.TextState.Normal)                                           '（うち年800万円以下の金額）　適用区分
            lblKouban3.Enabled = False                                                                               '④項数
            UIUtil.SetEnable(txt800ikaShotokuwari, False, UIUtil.TextState.Normal)                                   '（うち年800万円以下の金額）　所得割額欄
            txt800ikaZeiritsu.UseOverWrite = False                                                                   '（うち年800万円以下の金額）　税率欄
            UIUtil.SetEnable(txt800ikaZeiritsu, False, UIUtil.TextState.Normal)                                      '（うち年800万円以下の金額）　税率欄
            UIUtil.SetEnable(txt800ikaKijunhouzin, False, UIUtil.TextState.Normal)                                   '（うち年800万円以下の金額）　基準法人税額
            UIUtil.SetEnable(lblNen800chou, False, UIUtil.TextState.Normal)                                          '（うち年800万円超の金額）　適用区分
            lblKouban4.Enabled = False                                                                               '④項数
            UIUtil.SetEnable(txt800choShotokuwari, False, UIUtil.TextState.Normal)                                   '（うち年800万円超の金額）　所得割額欄
            txt800choZeiritsu.UseOverWrite = False                                                                   '（うち年800万円超の金額）　税率欄
            UIUtil.SetEnable(txt800choZeiritsu, False, UIUtil.TextState.Normal)                                      '（うち年800万円超の金額）　税率欄
            UIUtil.SetEnable(txt800choKijunhouzin, False, UIUtil.TextState.Normal)                                   '（うち年800万円超の金額）　基準法人税額
            UIUtil.SetEnable(lblTotal, False, UIUtil.TextState.Normal)                                               '上記合計　(根拠4)　及び(根拠6-1)　合計欄
            lblTotalCalc2.Enabled = False                                                                            '(根拠4)　及び(根拠6-1)　合計　＋
            lblTotalCalc3.Enabled = False                                                                            '(根拠4)　及び(根拠6-1)　合計　＝
            lblTotalCalc4.Enabled = False                                                                            '所得割額　合計　－　(根拠6-1)　合計表２.所得控除額超過額欄
            lblKouban5.Enabled = False                                                                               '④項数
            UIUtil.SetEnable(txtTotalShotokuwari, False, UIUtil.TextState.Normal)                                    '(根拠4)　の　所得割額　合計「A」欄
            UIUtil.SetEnable(txtTotalKijunhouzin, False, UIUtil.TextState.Normal)                                    '(根拠4)　の　基準法人税額　合計「B」欄
            UIUtil.SetEnable(lblKeigenzeiritsu, False, UIUtil.TextState.Normal)                                      '(根拠6-1)　への転記　　軽減税率の適用税率
            lblKouban6.Enabled = False                                                                               '④項数
            UIUtil.SetEnable(txtKeigenShotokuwari, False, UIUtil.TextState.Normal)                                   '(根拠6-1)　への転記　　軽減税率の非適用所得割額「a」欄
            txtKeigenZeiritsu.UseOverWrite = False                                                                   '(根拠6-1)　への転記　　軽減税率の適用税率欄
            UIUtil.SetEnable(txtKeigenZeiritsu, False, UIUtil.TextState.Normal)                                      '(根拠6-1)　への転記　　軽減税率の適用税率欄
            UIUtil.SetEnable(txtKeigenKijunhouzin, False, UIUtil.TextState.Normal)                                   '(根拠6-1)　への転記　　軽減税率の適用基準法人税額「b」欄
        End If

    End Sub

#End Region

#End Region

End Class

' Drives one page of a tree-page form that fills a set of numeric editors from the table
' HtsC06x05x02x03Data.M_HtsC06x05x02x03, writes the editable ones back, and recalculates through
' the HtsC06x05x02x03CalcLogicGW gateway. Recalculation is a round trip. GetData copies the
' editors into the row, the whole input data is turned into a DataSet and sent to CalcBeppyo,
' SetCalcData merges the result back, and SetData redisplays it. That round trip is started by a
' page save, by leaving a modified editor, or by toggling overwrite on txtShunyuShihonkin with F5.
' The IsSettingData flag is the shared state that keeps the redisplay from re-entering the round
' trip.
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI


Partial Public Class frmHtsC06x05x02x03
  Inherits frmHtsTreePageBase


#Region "private field"

  ''' <summary>
  ''' Every method reaches the shared input data through this property. Only PageAfterSelect and
  ''' PageSave test it for Nothing; the other methods assume that it and its HtsC06x05x02x03Data are
  ''' set.
  ''' </summary>
  Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
    Get
      Return Me.HtsData
    End Get
  End Property

#End Region


  ''' <summary>
  ''' ページ初期表示処理
  ''' </summary>
  ''' <remarks></remarks>
  Protected Overrides Sub PageAfterSelect()
    Try
      ' Both levels must exist before calculating. The full calculation runs before SetData so the
      ' editors show freshly computed values. When either level is Nothing, the editors keep their
      ' current contents, but labels and the F9 key are still set below.
      If Me.ShinkokushoInputData IsNot Nothing Then
        If Me.ShinkokushoInputData.HtsC06x05x02x03Data IsNot Nothing Then
          'まず計算
          HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
          'データセット
          Me.SetData()
        End If
      End If

      'ラベル設定
      Me.SetLabelText()

      'F9キー表示
      Me.SetF9KeyEnable()

    Catch ex As Exception
      ' Any failure is shown in a message box and swallowed, so selecting the page never throws to
      ' the caller.
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub


  ''' <summary>
  ''' ページ選択前処理
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Protected Overrides Function PageBeforeSelect() As Boolean
    Try
      ' A True from PageCheck means validation failed, so the page is left without saving or
      ' disabling F9, and True goes back to the caller.
      If Me.PageCheck = True Then
        'ページバリデータチェックでエラーの場合
        Return True
      End If

      ' PageSave sets no return value, so it yields the Visual Basic default False and execution
      ' goes on to disable F9. This function likewise returns False unless the check above failed.
      If Me.PageSave() = True Then
        Exit Function
      End If

      'F9キー非表示
      Me.SetF9KeyDisable()

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Function

  ''' <summary>
  ''' ページ保存処理
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Protected Overrides Function PageSave() As Boolean
    Try
      ' GetData copies the editors into the row first. The recalculation then reads them again,
      ' refreshes the computed fields and redisplays the page.
      If Me.ShinkokushoInputData IsNot Nothing Then
        Call Me.GetData()
        Call Me.CallCalcBeppyoHtsC06x05x02x03()
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Function

#Region "イベント処理"

  ''' <summary>
  ''' 入力情報取得処理
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub txtShunyuShihonkin_Enter(sender As Object, e As System.EventArgs) Handles txtShunyuShihonkin.Enter
    Try
      ' F5 is offered as the overwrite toggle only when the editor's state is not
      ' LINK_EXCEL_INPUT_DATA; otherwise the F5 key is left as it was.
      Dim textState As UIUtil.TextState = UIUtil.GetResultTextState(txtShunyuShihonkin)

      If textState <> UIUtil.TextState.LINK_EXCEL_INPUT_DATA Then
        '「上書切替」キーテキスト設定
        Me.UclBaseFunction.F5KeyText = "上書切替"
        Me.UclBaseFunction.F5Enabled = True
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  ''' <summary>
  ''' 入力情報更新処理
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub txtShunyuShihonkin_Leave(sender As Object, e As System.EventArgs) Handles txtShunyuShihonkin.Leave
    Try
      '「上書切替」キーテキスト設定
      Me.UclBaseFunction.F5KeyText = ""
      Me.UclBaseFunction.F5Enabled = False

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  ''' <summary>
  ''' F5キー事象
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub frmHtsC06x05x02x03_F5KeyDown() Handles Me.F5KeyDown
    Try
      ' Three guards must all pass: F5 enabled (set by the Enter handler), focus on
      ' txtShunyuShihonkin, and the editor itself enabled.
      If Me.UclBaseFunction.F5Enabled = False Then
        Exit Sub
      End If
      If Me.ActiveControl Is txtShunyuShihonkin Then
        If txtShunyuShihonkin.Enabled Then
          ' Flipping IsOverWrite raises OverWriteCheckedChanged, which may recalculate the sheet.
          txtShunyuShihonkin.IsOverWrite = Not txtShunyuShihonkin.IsOverWrite
        End If
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  ''' <summary>
  ''' 上書切替のチェックが切り替わった時
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub txtShunyuShihonkin_OverWriteCheckedChanged() Handles txtShunyuShihonkin.OverWriteCheckedChanged
    Try
      '画面に値を設定している場合、処理終了
      If Me.IsSettingData Then
        Exit Sub
      End If

      ' Recalculation runs only when the editor reports AUTO_CALC after the switch, so a computed
      ' value replaces what was shown. In other states the new flag is only stored at the next
      ' save or recalculation.
      If UIUtil.GetResultTextState(txtShunyuShihonkin) = UIUtil.TextState.AUTO_CALC Then
        '自動計算値の場合、計算別票処理を実行する
        Me.CallCalcBeppyoHtsC06x05x02x03()
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

#End Region

#Region "画面への設定処理"

  ''' <summary>
  ''' 画面にデータを設定する
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub SetData()
    ' The flag stays raised for the whole fill, so GetData and the overwrite handler ignore
    ' changes caused by assigning values. Finally clears it even if a fill step throws.
    Me.IsSettingData = True

    Try
      '別票HTS-様式C06x05x02x03値設定
      Call Me.SetDataC06x05x02x03()
    Finally
      Me.IsSettingData = False
    End Try
  End Sub

  ''' <summary>
  ''' 別票HTS-様式C06x05x02x03値設定
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub SetDataC06x05x02x03()
    ' Each row is written into the same editors, so with several rows the last one stays
    ' displayed. With no rows the editors are left untouched.
    If Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Count > 0 Then
      For i As Integer = 0 To Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Count - 1
        Dim targetRow As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row = Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(i)
        HtsCommon.SetNValue(txtShunyuShihonkin, targetRow.NShunyuShihonkin)
        ' Restores the overwrite state that GetDataC06x05x02x03 saved from this same editor.
        txtShunyuShihonkin.IsOverWrite = targetRow.ShunyuShihonkinKbn
        HtsCommon.SetNValue(txtShunyuOtherKimatsuJigyosha, targetRow.NShunyuOtherKimatsuJigyosha)

        HtsCommon.SetNValue(txtShunyuOtherShihon, targetRow.NShunyuOtherShihonkin)
        HtsCommon.SetNValue(txtShunyuKimatsuJigyoshaTotal, targetRow.NShunyuKimatsuJigyoshaTotal)
        HtsCommon.SetNValue(txtTokuteiAmbunShihonkin, targetRow.NTokuteiAmbunShihonkin)
        HtsCommon.SetNValue(txtTokuteiKogaishaKabushikiKojoGaku, targetRow.NTokuteiKogaishaKabushikiKojoGaku)
        HtsCommon.SetNValue(txtTokuteiFukakachiRate, targetRow.NTokuteiFukakachiRate)
        HtsCommon.SetNValue(txtSashihikiGaku, targetRow.NSashihikiGaku)
        HtsCommon.SetNValue(txtTokuteiForeignJigyoKojoGaku, targetRow.NTokuteiForeignJigyoKojoGaku)
        HtsCommon.SetNValue(txtHikazeiJigyoKimatsuJugyosha, targetRow.NHikazeiJigyoKimatsuJugyosha)

        HtsCommon.SetNValue(txtReSashihikiGaku, targetRow.NReSashihikiGaku)
        HtsCommon.SetNValue(txtHikazeiKimatsuJugyosha, targetRow.NHikazeiKimatsuJugyosha)
        HtsCommon.SetNValue(txtHikazeiKojoGaku, targetRow.NHikazeiKojoGaku)
        HtsCommon.SetNValue(txtKazeiStandardTokureiKojoGaku, targetRow.NKazeiStandardTokureiKojoGaku)
        HtsCommon.SetNValue(txtKojoTotal, targetRow.NKojoTotal)

        HtsCommon.SetNValue(txtTokHo72joTokureiShihonkin, targetRow.NTokureiShihonkinEtc)
        HtsCommon.SetNValue(txtTokHo72joTokureiHoKasan, targetRow.NTokureiHoKasan)
        HtsCommon.SetNValue(txtTokHo72joTokureiHouKojoGaku, targetRow.NTokureiHouKojoGaku)
        HtsCommon.SetNValue(txtTokHo72joTokureiSashihikiGaku, targetRow.NTokureiSashihikiGaku)
        HtsCommon.SetNValue(txtTokureiShihonkinGaku, targetRow.NTokureiShihonkinGaku)

        HtsCommon.SetNValue(txtTokureiShihonJunbikinGaku, targetRow.NTokureiShihonJunbikinGaku)
        HtsCommon.SetNValue(txtTokureiKariTotal, targetRow.NTokureiKariTotal)
        HtsCommon.SetNValue(txtTokureiShihonkintoGaku, targetRow.NTokureiShihonkintoGaku)
        HtsCommon.SetNValue(txtForeignAmbunShihonkin, targetRow.NForeignAmbunShihonkin)
        HtsCommon.SetNValue(txtForeignJigyoKimatsuJugyosha, targetRow.NForeignJigyoKimatsuJugyosha)
        HtsCommon.SetNValue(txtForeignJigyoKojoGaku, targetRow.NForeignJigyoKojoGaku)
        HtsCommon.SetNValue(txtForeignJigyoKimatsuJugyoshaTotal, targetRow.NForeignJigyoKimatsuJugyoshaTotal)
        HtsCommon.SetNValue(txtForeignSashihikiGaku, targetRow.NForeignSashihikiGaku)
        HtsCommon.SetNValue(txtForeignHikazeiJigyoKojoGaku, targetRow.NForeignHikazeiJigyoKojoGaku)
        HtsCommon.SetNValue(txtForeignKokunaiHikazeiJigyoKimatsuJugyosha, targetRow.NForeignKokunaiHikazeiJigyoKimatsuJugyosha)
        HtsCommon.SetNValue(txtForeignKojoTota, targetRow.NForeignKojoTotal)
        HtsCommon.SetNValue(txtForeignKokunaiJigyoKimatsuJugyosha, targetRow.NForeignKokunaiJigyoKimatsuJugyosha)
        targetRow = Nothing
      Next
    End If
  End Sub

#End Region

#Region "画面からのデータ取得処理"

  ''' <summary>
  ''' 画面からデータを取得する
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub GetData()
    '画面にデータを設定している場合、処理終了
    If Me.IsSettingData Then
      ' Reading the editors while SetData is partway through would store a mix of old and new
      ' values into the row.
      Exit Sub
    End If

    '別票HTS-様式C06x05x02x03値取得
    Call Me.GetDataC06x05x02x03()
  End Sub


  ''' <summary>
  ''' 別票HTS-様式C06x05x02x03値取得
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub GetDataC06x05x02x03()
    Dim targetRow As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row
    ' An empty table gets a new row stamped with UserContext.JimushoID and Komonsaki.NaibuID;
    ' otherwise row 0 is edited in place, so only the first row receives input.
    If 0 = Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Count Then
      targetRow = Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row()
      targetRow.NJimushoID = Me.UserContext.JimushoID
      targetRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
    Else
      targetRow = Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0)
    End If
    ' Only the overwrite flag and the eleven editors whose Validated event triggers recalculation
    ' are read back. The other fields are filled only by SetData from calculated results.
    targetRow.ShunyuShihonkinKbn = txtShunyuShihonkin.IsOverWrite
    targetRow.NShunyuShihonkin = HtsCommon.GetNValue(txtShunyuShihonkin)
    targetRow.NShunyuOtherKimatsuJigyosha = HtsCommon.GetNValue(txtShunyuOtherKimatsuJigyosha)
    targetRow.NShunyuKimatsuJigyoshaTotal = HtsCommon.GetNValue(txtShunyuKimatsuJigyoshaTotal)
    targetRow.NHikazeiJigyoKimatsuJugyosha = HtsCommon.GetNValue(txtHikazeiJigyoKimatsuJugyosha)
    targetRow.NHikazeiKimatsuJugyosha = HtsCommon.GetNValue(txtHikazeiKimatsuJugyosha)
    targetRow.NTokureiHoKasan = HtsCommon.GetNValue(txtTokHo72joTokureiHoKasan)
    targetRow.NTokureiHouKojoGaku = HtsCommon.GetNValue(txtTokHo72joTokureiHouKojoGaku)
    targetRow.NForeignJigyoKimatsuJugyosha = HtsCommon.GetNValue(txtForeignJigyoKimatsuJugyosha)
    targetRow.NForeignJigyoKimatsuJugyoshaTotal = HtsCommon.GetNValue(txtForeignJigyoKimatsuJugyoshaTotal)
    targetRow.NForeignKokunaiHikazeiJigyoKimatsuJugyosha = HtsCommon.GetNValue(txtForeignKokunaiHikazeiJigyoKimatsuJugyosha)
    targetRow.NForeignKokunaiJigyoKimatsuJugyosha = HtsCommon.GetNValue(txtForeignKokunaiJigyoKimatsuJugyosha)
    ' Count is still 0 here for a new row, because it is added only after all its fields are set.
    If 0 = Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Count Then
      '追加処理
      Me.ShinkokushoInputData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.AddM_HtsC06x05x02x03Row(targetRow)
    End If

    targetRow = Nothing
  End Sub


  ''' <summary>
  ''' InputNumericEditor検証時処理
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub InputNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
  Handles txtShunyuShihonkin.Validated, txtShunyuOtherKimatsuJigyosha.Validated, txtShunyuKimatsuJigyoshaTotal.Validated, txtHikazeiJigyoKimatsuJugyosha.Validated, txtHikazeiKimatsuJugyosha.Validated _
        , txtTokHo72joTokureiHouKojoGaku.Validated, txtTokHo72joTokureiHoKasan.Validated _
        , txtForeignJigyoKimatsuJugyoshaTotal.Validated, txtForeignJigyoKimatsuJugyosha.Validated _
        , txtForeignKokunaiJigyoKimatsuJugyosha.Validated, txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Validated
    Try
      ' All eleven handled controls are JalnorexNumericEditor. Modified tells whether the value
      ' changed since it was last cleared.
      Dim control As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
      If control.Modified Then
        'データが変更されている場合、再計算する。
        Call Me.CallCalcBeppyoHtsC06x05x02x03()
        ' Modified is cleared only after a successful recalculation, so leaving again without
        ' edits does not recalculate. A failed recalculation leaves Modified set, so it is retried
        ' on the next validation.
        control.Modified = False
      End If
    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

#End Region

#Region "計算処理"

  ''' <summary>
  ''' 自動計算処理
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub CalcControlHtsC06x05x02x03()
    ' Sends the whole input data to the gateway's CalcControl and merges the returned DataSet into
    ' the input data. Unlike CallCalcBeppyoHtsC06x05x02x03, it neither reads the editors nor
    ' redisplays them.
    Dim gw As New UI.ServiceGateway2025.HtsC06x05x02x03CalcLogicGW
    Dim ds As New DataSet
    ds = gw.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
    HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

    ds.Dispose()
    ds = Nothing
    gw = Nothing
  End Sub
  ''' <summary>
  ''' 別票計算処理
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub CallCalcBeppyoHtsC06x05x02x03()
    ' Every recalculation trigger uses this round trip: editors into the row, the input data into
    ' a DataSet, CalcBeppyo on the gateway, SetCalcData to merge, then SetData to show the
    ' results. For example, editing txtShunyuShihonkin and leaving it stores the new value, and
    ' the server's results appear in the editors that GetData never reads.
    Dim gw As New UI.ServiceGateway2025.HtsC06x05x02x03CalcLogicGW
    Dim ds As New DataSet

    '画面入力値取得
    Me.GetData()

    'データセット取得
    ds = HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)
    '自動計算値設定
    HtsCommon.SetCalcData(gw.CalcBeppyo(Me.UserContext, ds), Me.ShinkokushoInputData)

    '画面再設定
    Me.SetData()

    ' Only the request DataSet is disposed here; the DataSet returned by CalcBeppyo is passed
    ' straight to SetCalcData.
    ds.Dispose()
    ds = Nothing
    gw = Nothing
  End Sub

#End Region

End Class

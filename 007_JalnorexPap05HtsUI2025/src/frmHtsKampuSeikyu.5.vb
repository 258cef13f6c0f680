' Copies on-screen values into row 0 of B010CommonData and KampuSeikyushoData, runs server-side
' calculations on ShinkokushoInputData, and handles postal-code and address lookup and the F6/F7
' key state. CalcBeppyoKampuSeikyu wraps its gateway call with GetData before and SetData after,
' so it calculates from the current inputs and refreshes the controls. CalcControlKampuSeikyu only
' merges the gateway result into ShinkokushoInputData. The address routines clear
' overWriteCheckedChangedFlag while they set IsOverWrite in code, then set it again. The F6/F7
' helpers enable a key only when some field of the active group (Nozeichi or Daihyosha) has
' IsOverWrite on.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI
Imports GrapeCity.Win.Input

Partial Public Class frmHtsKampuSeikyu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "初期処理"

#Region "データ取得"

    ''' <summary>
    ''' データ取得を行います
    ''' </summary>
    '''<remarks>
    ''' コントロールからデータを取得します
    ''' </remarks>
    Private Sub GetData()
        ' While IsSettingData is set, GetData returns without touching the datasets. This means a
        ' read triggered while the controls are being filled cannot copy half-loaded values back.
        If Me.IsSettingData Then
            Exit Sub
        End If

        ' Each text value is passed through HtsCommon.GetNValue and stored with its control's
        ' IsOverWrite flag in the matching ...Kbn column. Only row 0 is written, so each table
        ' must already hold at least one row.
        Me.B010CommonData.M_HtsB010Common(0).NZeimushoName = DirectCast(HtsCommon.GetNValue(txtZeimushoName), Object)
        Me.B010CommonData.M_HtsB010Common(0).ZeimushoNameKbn = txtZeimushoName.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NHojinFurigana = DirectCast(HtsCommon.GetNValue(txtHojinFurigana), Object)
        Me.B010CommonData.M_HtsB010Common(0).HojinFuriganaKbn = txtHojinFurigana.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NHojinName = DirectCast(HtsCommon.GetNValue(txtHojinName), Object)
        Me.B010CommonData.M_HtsB010Common(0).HojinNameKbn = txtHojinName.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NNozeichiZipCode = DirectCast(HtsCommon.GetNValue(txtNozeichiZip), Object)
        Me.B010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn = txtNozeichiZip.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NNozeichiAddress1 = DirectCast(HtsCommon.GetNValue(txtNozeichiAddress1), Object)
        Me.B010CommonData.M_HtsB010Common(0).NNozeichiAddress2 = DirectCast(HtsCommon.GetNValue(txtNozeichiAddress2), Object)
        Me.B010CommonData.M_HtsB010Common(0).NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite
        ' The phone number is taken from DBValue directly rather than through GetNValue.
        Me.B010CommonData.M_HtsB010Common(0).NTel = DirectCast(txtTel.DBValue, Object)
        Me.B010CommonData.M_HtsB010Common(0).TelKbn = txtTel.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NDaihyoshaFurigana = DirectCast(HtsCommon.GetNValue(txtDaihyoshaFurigana), Object)
        Me.B010CommonData.M_HtsB010Common(0).DaihyoshaFuriganaKbn = txtDaihyoshaFurigana.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NDaihyosha = DirectCast(HtsCommon.GetNValue(txtDaihyoshaName), Object)
        Me.B010CommonData.M_HtsB010Common(0).DaihyoshaKbn = txtDaihyoshaName.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NDaihyoshaZipCode = DirectCast(HtsCommon.GetNValue(txtDaihyoshaZip), Object)
        Me.B010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn = txtDaihyoshaZip.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NDaihyoshaAddress1 = DirectCast(HtsCommon.GetNValue(txtDaihyoshaAddress1), Object)
        Me.B010CommonData.M_HtsB010Common(0).DaihyoshaAddress1Kbn = txtDaihyoshaAddress1.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NDaihyoshaAddress2 = DirectCast(HtsCommon.GetNValue(txtDaihyoshaAddress2), Object)
        Me.B010CommonData.M_HtsB010Common(0).DaihyoshaAddress2Kbn = txtDaihyoshaAddress2.IsOverWrite
        Me.B010CommonData.M_HtsB010Common(0).NJigyoShumokuName = DirectCast(HtsCommon.GetNValue(txtJigyoShumokuName), Object)
        Me.B010CommonData.M_HtsB010Common(0).JigyoShumokuNameKbn = txtJigyoShumokuName.IsOverWrite
        ' From here the values go to row 0 of KampuSeikyushoData, and none of these fields carries
        ' an overwrite flag.
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoFrom = DirectCast(HtsCommon.GetNValue(txtKampuJigyoNendoFrom), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoTo = DirectCast(HtsCommon.GetNValue(txtKampuJigyoNendoTo), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKessonKingaku = DirectCast(HtsCommon.GetNValue(txtKessonKingaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKurimodoshiKessonKingaku = DirectCast(HtsCommon.GetNValue(txtKurimodoshiKessonKingaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShotokuKingaku = DirectCast(HtsCommon.GetNValue(txtShotokuKingaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKurimodoshiKingaku = DirectCast(HtsCommon.GetNValue(txtKiKurimodoshiKingaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiShotokuKingaku = DirectCast(HtsCommon.GetNValue(txtSashihikiShotokuKingaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKakuteiHojinZeigaku = DirectCast(HtsCommon.GetNValue(txtKakuteiHojinZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKasoKeiriKojoZeigaku = DirectCast(HtsCommon.GetNValue(txtKasoKeiriKojoZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKojoZeigaku = DirectCast(HtsCommon.GetNValue(txtKojoZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShitoHitokuZeigaku = DirectCast(HtsCommon.GetNValue(txtShitoHitokuZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NTochiJotoZeigaku = DirectCast(HtsCommon.GetNValue(txtTochiJotoZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLeaseTorimodoshiZeigaku = DirectCast(HtsCommon.GetNValue(txtLeaseTorimodoshiZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NHojinZeigaku = DirectCast(HtsCommon.GetNValue(txtHojinZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKampuZeigaku = DirectCast(HtsCommon.GetNValue(txtKiKampuZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiHojinZeigaku = DirectCast(HtsCommon.GetNValue(txtSashihikiHojinZeigaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKingaku = DirectCast(HtsCommon.GetNValue(txtKampuKingaku), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLimitDate = DirectCast(HtsCommon.GetNValue(txtLimitDate), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShinkokushoDate = DirectCast(HtsCommon.GetNValue(txtShinkokushoDate), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankName = DirectCast(HtsCommon.GetNValue(txtKampuKinyuBankName), Object)
        ' Bank and branch kinds are read from the combos' SelectedItem.Value, so both combos must
        ' have an item selected whenever GetData runs.
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankKbn = DirectCast(cboKampuKinyuBankKbn.SelectedItem.Value, Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenName = DirectCast(HtsCommon.GetNValue(txtKampuKinyuShitenName), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenKbn = DirectCast(cboKampuKinyuShitenKbn.SelectedItem.Value, Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYokinShurui = DirectCast(HtsCommon.GetNValue(txtKampuKinyuYokinName), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuKozaNumber = DirectCast(HtsCommon.GetNValue(txtKampuKinyuKozaNumber), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoSign = DirectCast(HtsCommon.GetNValue(txtKampuKinyuYuchoSign), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoNumber = DirectCast(HtsCommon.GetNValue(txtKampuKinyuYuchoNumber), Object)
        Me.KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYubinName = DirectCast(HtsCommon.GetNValue(txtKampuKinyuYubinName), Object)

        ' 税理士法人情報の情報取得
        If Me.ShinkokushoInputData.CmmJimushoInfoData.M_CmmJimushoInfo(0).ZeirishiHoujinKbn Then
            ' The office name and its flag are read only when ZeirishiHoujinKbn is set for row 0
            ' of the office info. Otherwise the stored values are left as they were.
            Me.B010CommonData.M_HtsB010Common(0).NHtsJimushoName = DirectCast(HtsCommon.GetNValue(txtJimushoName), Object)
            Me.B010CommonData.M_HtsB010Common(0).HtsJimushoNameKbn = txtJimushoName.IsOverWrite
        End If
        ' The Zeirishi name and its flag are read in every case, regardless of ZeirishiHoujinKbn.
        Me.B010CommonData.M_HtsB010Common(0).NZeirishiName = DirectCast(HtsCommon.GetNValue(txtZeirishiName), Object)
        Me.B010CommonData.M_HtsB010Common(0).ZeirishiNameKbn = txtZeirishiName.IsOverWrite
    End Sub

#End Region

#End Region

#Region "画面制御"

#Region "ボタン制御"

    ''' <summary>
    ''' コントロール単位計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlKampuSeikyu()
        Dim gateway As New ServiceGateway2025.HtsKampuSeikyuCalcLogicGW
        Dim resultDS As New DataSet()

        ' The whole ShinkokushoInputData is converted to a DataSet and sent to CalcControl with
        ' the UserContext. The result is then merged back by SetCalcData. No controls are read or
        ' refreshed here, so the caller must keep the input data current and redisplay it.
        resultDS = gateway.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        Call HtsCommon.SetCalcData(resultDS, Me.ShinkokushoInputData)

        ' The returned set is disposed once SetCalcData has consumed it.
        resultDS.Dispose()

    End Sub

    ''' <summary>
    ''' 別表単位計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoKampuSeikyu()
        Dim gateway As New ServiceGateway2025.HtsKampuSeikyuCalcLogicGW
        Dim resultDS As New DataSet()

        ' GetData runs first so the calculation sees what is on screen. Without it, the gateway
        ' would work on the values last stored.
        Call Me.GetData()

        resultDS = gateway.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        Call HtsCommon.SetCalcData(resultDS, Me.ShinkokushoInputData)
        ' SetData must follow SetCalcData, because the controls are refilled from
        ' ShinkokushoInputData only after it holds the calculated results.
        Call Me.SetData()

        resultDS.Dispose()

    End Sub

#End Region

#Region "住所の設定・制御"

    ''' <summary>
    ''' 郵便番号を基に住所を検索します
    ''' </summary>
    ''' <param name="zipCodeControl">郵便番号コントロール</param>
    ''' <param name="addressControl1">住所1コントロール</param>
    ''' <param name="addressControl2">住所2コントロール</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetSerchAddressFromZipCode(ByVal zipCodeControl As JalnorexResultMaskedEdit, ByVal addressControl1 As JalnorexResultTextEditor, _
                                           ByVal addressControl2 As JalnorexResultTextEditor)

        Dim shinkokushoInputBusinessLogicGW As New ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW
        Dim zipCodeDatas() As Jalnorex.Pap05.Hts.Data2025.CmmZipCodeData.M_CmmZipCodeRow
        Dim zipCodeData As Jalnorex.Pap05.Hts.Data2025.CmmZipCodeData
        ' The zip control's text is looked up through the gateway. Nothing changes if the result
        ' is Nothing, has no tables, or its first table has no rows.
        zipCodeData = CType(shinkokushoInputBusinessLogicGW.GetZipCodeData(Me.UserContext, zipCodeControl.Text), Jalnorex.Pap05.Hts.Data2025.CmmZipCodeData)

        If (zipCodeData IsNot Nothing) Then

            If zipCodeData.Tables.Count = 0 Then
                Exit Sub
            End If

            If zipCodeData.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If

            ' Only the first matching row is used; any further candidates for the same code are
            ' ignored.
            zipCodeDatas = CType(zipCodeData.Tables(0).Select(), Jalnorex.Pap05.Hts.Data2025.CmmZipCodeData.M_CmmZipCodeRow())

            If zipCodeDatas.Length = 0 Then
                Exit Sub
            End If

            ' The flag is cleared around the two IsOverWrite assignments and restored before the
            ' address is written. Code that checks it can then tell these switches from user
            ' toggles. The zip control's own flag is left unchanged here.
            overWriteCheckedChangedFlag = False
            addressControl1.IsOverWrite = True
            addressControl2.IsOverWrite = True
            overWriteCheckedChangedFlag = True
            addressControl1.DBValue = zipCodeDatas(0).NAddress
            addressControl2.Clear()

        End If

    End Sub
    ''' <summary>
    '''  郵便番号と住所を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZipCodeAddress(ByVal zipCodeControl As JalnorexResultMaskedEdit, _
                                  ByVal addressControl1 As JalnorexResultTextEditor, _
                                  ByVal addressControl2 As JalnorexResultTextEditor)

        ' 郵便番号検索
        Using frmZip As New Jalnorex.Pap05.Framework.UI.frmFwkZipcodeSearch

            frmZip.StartPosition = FormStartPosition.CenterParent

            ' 会社名のコンボボックスは、全ての都道府県を表示する
            frmZip.SearchName = addressControl1.Text

            frmZip.TargetControl = zipCodeControl
            frmZip.CustomTodofukenName = "すべて"
            frmZip.UseCustomTodofukenName = True

            ' The dialog is shown modally over ParentForm, so the rest of this block runs only
            ' after it closes.
            FormController.Instance.ShowDialog(frmZip, ParentForm, Nothing)

            ' The flag stays cleared across both branches, so every IsOverWrite change made from
            ' the dialog result counts as programmatic.
            overWriteCheckedChangedFlag = False

            Select Case frmZip.SelectKbn
                Case frmFwkZipcodeSearch.SelectedType.SelectedAddress
                    ' 書面での修正をON(編集可)にする
                    zipCodeControl.IsOverWrite = True
                    addressControl1.IsOverWrite = True
                    addressControl2.IsOverWrite = True
                    zipCodeControl.Text = frmZip.Zipcode
                    addressControl1.Text = frmZip.Address
                    addressControl2.Clear()

                Case frmFwkZipcodeSearch.SelectedType.SelectedZipcode
                    ' 書面での修正をON(編集可)にする
                    zipCodeControl.IsOverWrite = True
                    zipCodeControl.Text = frmZip.Zipcode
            End Select

            overWriteCheckedChangedFlag = True

            ' The function keys are refreshed because the overwrite flags may have just changed.
            Call Me.FunctionControl()
        End Using

    End Sub

    ''' <summary>
    ''' 住所検索ボタンの制御
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetEnabled()
        '納税地住所検索ボタンの制御
        If txtNozeichiZip.IsOverWrite = False AndAlso txtNozeichiAddress1.IsOverWrite = False AndAlso txtNozeichiAddress2.IsOverWrite = False Then
            ' Each search button stays enabled while at least one of its group's three fields has
            ' IsOverWrite on. It is disabled only when all three are off.
            btnAddressSearch1.Enabled = False
        Else
            btnAddressSearch1.Enabled = True
        End If

        '代表者住所検索ボタンの制御
        If txtDaihyoshaZip.IsOverWrite = False AndAlso txtDaihyoshaAddress1.IsOverWrite = False AndAlso txtDaihyoshaAddress2.IsOverWrite = False Then
            btnAddressSearch2.Enabled = False
        Else
            btnAddressSearch2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' ファンクションボタンの制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FunctionControl()
        ' The active control is matched by Name against each group's fields. A zip field refreshes
        ' both F6 and F7, and an address field refreshes only F7. Any other control leaves the
        ' keys unchanged, so ActiveControl must be set when this runs.
        If ActiveControl.Name.Equals(txtNozeichiZip.Name) Then
            Call SetF6F7Function(True)
        End If
        If ActiveControl.Name.Equals(txtDaihyoshaZip.Name) Then
            Call SetF6F7Function(False)
        End If
        If ActiveControl.Name.Equals(txtNozeichiAddress1.Name) OrElse _
            ActiveControl.Name.Equals(txtNozeichiAddress2.Name) Then
            Call Me.SetF7Function(True)
        End If
        If ActiveControl.Name.Equals(txtDaihyoshaAddress1.Name) OrElse _
                   ActiveControl.Name.Equals(txtDaihyoshaAddress2.Name) Then
            Call Me.SetF7Function(False)
        End If
    End Sub

    ''' <summary>
    ''' F6及びF7Fanctionキーの文字列設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF6F7Function(ByVal isNozeichi As Boolean)
        Dim address1 As JalnorexResultTextEditor
        Dim address2 As JalnorexResultTextEditor
        Dim zip As JalnorexResultMaskedEdit

        ' The Nozeichi group is used when isNozeichi is True and the Daihyosha group when it is
        ' False.
        If isNozeichi Then
            zip = txtNozeichiZip
            address1 = txtNozeichiAddress1
            address2 = txtNozeichiAddress2
        Else
            zip = txtDaihyoshaZip
            address1 = txtDaihyoshaAddress1
            address2 = txtDaihyoshaAddress2
        End If

        ' F6 depends on the zip field's flag alone. For example, zip off with address1 on gives F6
        ' disabled and blank, while F7 is still enabled below.
        If zip.IsOverWrite Then
            UclBaseFunction.F6Enabled = True
            ' Chr(13) and Chr(10) break the key caption onto two lines.
            UclBaseFunction.F6KeyText = "郵便番号" & Chr(13) + Chr(10) + "から検索"
        Else
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F6KeyText = String.Empty
        End If

        '住所からの検索ボタン使用可否に関わらず、F7は住所からの検索を割り当てる
        If zip.IsOverWrite OrElse address1.IsOverWrite OrElse address2.IsOverWrite Then
            UclBaseFunction.F7Enabled = True
            UclBaseFunction.F7KeyText = "住所から" & Chr(13) + Chr(10) + "検索"
        Else
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F7KeyText = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' F7Fanctionキーの文字列設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF7Function(ByVal isNozeichi As Boolean)
        Dim address1 As JalnorexResultTextEditor
        Dim address2 As JalnorexResultTextEditor
        Dim zip As JalnorexResultMaskedEdit
        ' The same group selection as in SetF6F7Function is used here.
        If isNozeichi Then
            zip = txtNozeichiZip
            address1 = txtNozeichiAddress1
            address2 = txtNozeichiAddress2
        Else
            zip = txtDaihyoshaZip
            address1 = txtDaihyoshaAddress1
            address2 = txtDaihyoshaAddress2
        End If

        '住所からの検索ボタン使用可否に関わらず、F7は住所からの検索を割り当てる
        If zip.IsOverWrite OrElse address1.IsOverWrite OrElse address2.IsOverWrite Then
            ' This follows the same rule as in SetF6F7Function. F6 is not touched here, so it
            ' keeps the state set when a zip field last had focus.
            UclBaseFunction.F7Enabled = True
            UclBaseFunction.F7KeyText = "住所から" & Chr(13) + Chr(10) + "検索"
        Else
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F7KeyText = String.Empty
        End If

    End Sub

#End Region

#End Region

End Class

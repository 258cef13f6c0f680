' Moves data between the controls on this tree page and two data rows, runs server-side
' calculations, and fills address fields from a postal-code lookup. GetData copies the control
' values into the first row of M_HtsB010Common and M_HtsKampuSeikyusho, pairing most of them with
' the control's overwrite state. The calculation methods send ShinkokushoInputData through
' HtsKampuSeikyuCalcLogicGW and merge the returned DataSet back in. The two address-search methods
' fill a zip and address pair, either from the code or through a search dialog. SetEnabled,
' FunctionControl and the SetF6/F7 helpers enable the search buttons and the F6/F7 keys only when
' the matching zip or address controls are in overwrite mode.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.FunctionUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsKampuSeikyushoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsShoriNendoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB010CommonData
Imports Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
Imports Jalnorex.Pap05.Hts.Data2025.HtsKessonKeiroKojoZeigakuCalcData
Imports Jalnorex.Pap05.Hts.Data2025.CmmNendoData
Imports Jalnorex.Pap05.Hts.Data2025.CmmZipCodeData
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsKampuSeikyu_2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "プライベート変数"

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 画面入力データのモデル作成メソッド
    ''' </summary>
    ''' <remarks>画面上のコントロールの値をDataSetへ入れます。</remarks>
    Private Sub GetData()

        ' While IsSettingData is true nothing is copied, so the rows keep their current values.
        If IsSettingData Then
            Return
        End If

        ' Only row 0 is used, so the table must already hold at least one row before this runs.
        Dim row As HtsB010CommonData.M_HtsB010CommonRow
        row = B010CommonData.M_HtsB010Common(0)

        row.NZeimushoName = HtsCommon.GetNValue(txtZeimushoName)
        ' Each N-prefixed value is stored next to its Kbn flag, which is taken from the same
        ' control's IsOverWrite state.
        row.ZeimushoNameKbn = txtZeimushoName.IsOverWrite

        row.NHojinFurigana = HtsCommon.GetNValue(txtHojinFurigana)
        row.HojinFuriganaKbn = txtHojinFurigana.IsOverWrite

        row.NHojinName = HtsCommon.GetNValue(txtHojinName)
        row.HojinNameKbn = txtHojinName.IsOverWrite

        row.NNozeichiZipCode = HtsCommon.GetNValue(txtNozeichiZip)
        row.NozeichiZipCodeKbn = txtNozeichiZip.IsOverWrite

        row.NNozeichiAddress1 = HtsCommon.GetNValue(txtNozeichiAddress1)
        row.NNozeichiAddress2 = HtsCommon.GetNValue(txtNozeichiAddress2)
        row.NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite

        ' The phone number is taken from DBValue directly instead of through HtsCommon.GetNValue,
        ' and its Kbn is set just below.
        row.NTel = txtTel.DBValue

        row.TelKbn = txtTel.IsOverWrite

        row.NDaihyoshaFurigana = HtsCommon.GetNValue(txtDaihyoshaFurigana)
        row.DaihyoshaFuriganaKbn = txtDaihyoshaFurigana.IsOverWrite

        row.NDaihyosha = HtsCommon.GetNValue(txtDaihyoshaName)
        row.DaihyoshaKbn = txtDaihyoshaName.IsOverWrite

        row.NDaihyoshaZipCode = HtsCommon.GetNValue(txtDaihyoshaZip)
        row.DaihyoshaZipCodeKbn = txtDaihyoshaZip.IsOverWrite

        row.NDaihyoshaAddress1 = HtsCommon.GetNValue(txtDaihyoshaAddress1)
        row.DaihyoshaAddress1Kbn = txtDaihyoshaAddress1.IsOverWrite
        row.NDaihyoshaAddress2 = HtsCommon.GetNValue(txtDaihyoshaAddress2)
        row.DaihyoshaAddress2Kbn = txtDaihyoshaAddress2.IsOverWrite

        row.NJigyoShumokuName = HtsCommon.GetNValue(txtJigyoShumokuName)
        row.JigyoShumokuNameKbn = txtJigyoShumokuName.IsOverWrite

        ' The refund-claim amounts, dates and bank details carry no Kbn flags and all go into row
        ' 0 of M_HtsKampuSeikyusho.
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoFrom = HtsCommon.GetNValue(txtKampuJigyoNendoFrom)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoTo = HtsCommon.GetNValue(txtKampuJigyoNendoTo)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKessonKingaku = HtsCommon.GetNValue(txtKessonKingaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKurimodoshiKessonKingaku = HtsCommon.GetNValue(txtKurimodoshiKessonKingaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShotokuKingaku = HtsCommon.GetNValue(txtShotokuKingaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKurimodoshiKingaku = HtsCommon.GetNValue(txtKiKurimodoshiKingaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiShotokuKingaku = HtsCommon.GetNValue(txtSashihikiShotokuKingaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKakuteiHojinZeigaku = HtsCommon.GetNValue(txtKakuteiHojinZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKasoKeiriKojoZeigaku = HtsCommon.GetNValue(txtKasoKeiriKojoZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKojoZeigaku = HtsCommon.GetNValue(txtKojoZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShitoHitokuZeigaku = HtsCommon.GetNValue(txtShitoHitokuZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NTochiJotoZeigaku = HtsCommon.GetNValue(txtTochiJotoZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLeaseTorimodoshiZeigaku = HtsCommon.GetNValue(txtLeaseTorimodoshiZeigaku)

        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NHojinZeigaku = HtsCommon.GetNValue(txtHojinZeigaku)

        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKampuZeigaku = HtsCommon.GetNValue(txtKiKampuZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiHojinZeigaku = HtsCommon.GetNValue(txtSashihikiHojinZeigaku)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKingaku = HtsCommon.GetNValue(txtKampuKingaku)

        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLimitDate = HtsCommon.GetNValue(txtLimitDate)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShinkokushoDate = HtsCommon.GetNValue(txtShinkokushoDate)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankName = HtsCommon.GetNValue(txtKampuKinyuBankName)

        ' SelectedItem is dereferenced directly, so the bank-kind and branch-kind combos each need
        ' a selected item when GetData runs.
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankKbn = cboKampuKinyuBankKbn.SelectedItem.Value
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenName = HtsCommon.GetNValue(txtKampuKinyuShitenName)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenKbn = cboKampuKinyuShitenKbn.SelectedItem.Value
        ' The deposit type is stored as the combo's display text, not as an item value.
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).KampuKinyuYokinShurui = cboKampuKinyuYokinName.Text
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuKozaNumber = HtsCommon.GetNValue(txtKampuKinyuKozaNumber)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoSign = HtsCommon.GetNValue(txtKampuKinyuYuchoSign)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoNumber = HtsCommon.GetNValue(txtKampuKinyuYuchoNumber)
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYubinName = HtsCommon.GetNValue(txtKampuKinyuYubinName)

#Region "入力アシスト(開発していない帳票への暫定対応) Start"

        ' This writes to the same B010 row 0 that row refers to above, only through the index.
        B010CommonData.M_HtsB010Common(0).NHtsJimushoName = HtsCommon.GetNValue(txtJimushoName)
        B010CommonData.M_HtsB010Common(0).HtsJimushoNameKbn = txtJimushoName.IsOverWrite

        B010CommonData.M_HtsB010Common(0).NZeirishiName = HtsCommon.GetNValue(txtZeirishiName)
        B010CommonData.M_HtsB010Common(0).ZeirishiNameKbn = txtZeirishiName.IsOverWrite

#End Region

        ' チェックボックスの値をセットします
        KampuSeikyushoData.M_HtsKampuSeikyusho(0).EtaxKampukinTuchiKbn = Me.chkEtaxKampukinTuchiKbn.Checked
    End Sub


    ''' <summary>
    ''' 各種設定で税額計算などが変わるので、それも行われるようにしておきます
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlKampuSeikyu()
        ' Converts ShinkokushoInputData to a DataSet, lets the gateway's CalcControl work on it,
        ' and merges the result back with SetCalcData. Unlike CalcBeppyoKampuSeikyu it neither
        ' reads nor refreshes the controls, so the caller decides when screen values are taken in
        ' and shown again.
        Dim ds As DataSet
        Dim client As New HtsKampuSeikyuCalcLogicGW
        ds = New DataSet
        ds = client.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
    End Sub


    ''' <summary>
    ''' 付表計算を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoKampuSeikyu()
        Dim ds As DataSet
        Dim client As New HtsKampuSeikyuCalcLogicGW
        ds = New DataSet
        ' GetData must run first so that edits still on the screen are included in what is sent
        ' for calculation.
        GetData()
        ds = client.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ' SetData runs after the merge so the calculated values appear in the controls; reversing
        ' these steps would show stale figures.
        SetData()
        ' The DataSet returned by the gateway is released once its values have been merged.
        ds.Dispose()
    End Sub


#Region "住所検索ボタン押下　「郵便番号から検索」"

    ''' <summary>
    ''' 住所検索ボタン押下　「郵便番号から検索」
    ''' </summary>
    ''' <param name="zipCodeControl">郵便番号</param>
    ''' <remarks></remarks>
    Private Sub SetSerchAddressFromZipCode(ByVal zipCodeControl As JalnorexResultMaskedEdit, ByVal addressControl1 As JalnorexResultTextEditor, ByVal addressControl2 As JalnorexResultTextEditor)
        Dim client As New HtsShinkokushoInputBusinessLogicGW
        ' Looks up the typed postal code through the business-logic gateway.
        Dim zipData As CmmZipCodeData = client.GetZipCodeData(UserContext, zipCodeControl.Text)

        ' A missing result, no table, or an empty first table each end the method and leave both
        ' address controls unchanged.
        If zipData Is Nothing Then
            Exit Sub
        End If

        If zipData.Tables.Count = 0 Then
            Exit Sub
        End If

        If zipData.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If

        ' Select() with no filter returns every row of the first table, cast to the typed zip-code
        ' row array.
        Dim resultRows As CmmZipCodeData.M_CmmZipCodeRow() = _
            DirectCast(zipData.Tables(0).Select(), CmmZipCodeData.M_CmmZipCodeRow())

        If resultRows.Length = 0 Then
            Exit Sub
        End If

        '上書き操作を行いませんが、クリアしないと携なくったか表示されない為
        Me.overWriteCheckedChangedFlag = False
        ' Both address lines are put into overwrite mode so the looked-up address is held as an
        ' entered value, not as an inherited one.
        addressControl1.IsOverWrite = True
        addressControl2.IsOverWrite = True
        Me.overWriteCheckedChangedFlag = True
        addressControl1.DBValue = resultRows(0).NAddress
        addressControl2.Clear()
    End Sub

#End Region

#Region "住所検索ボタン押下"

    ''' <summary>
    ''' 住所検索ボタン押下  「住所から検索」
    ''' </summary>
    ''' <param name="zipCodeControl">郵便番号</param>
    ''' <remarks></remarks>
    Private Sub SetZipCodeAddress(ByVal zipCodeControl As JalnorexResultMaskedEdit, ByVal addressControl1 As JalnorexResultTextEditor, ByVal addressControl2 As JalnorexResultTextEditor)
        ' The Using block disposes the search dialog after its results have been read.
        Using f As New frmFwkZipcodeSearch
            f.StartPosition = FormStartPosition.CenterParent
            f.SearchName = addressControl1.Text
            f.TargetControl = zipCodeControl
            ' The dialog is started with its custom prefecture choice set to "すべて" (all), so it
            ' begins unfiltered.
            f.CustomTodofukenName = "すべて"
            f.UseCustomTodofukenName = True

            ' Shown modally, so the code below runs only after the dialog has closed.
            FormController.Instance.ShowDialog(f, Me.ParentForm, Nothing)
            '上書き操作を行いませんが、クリアしないと携なくったか表示されない為
            Me.overWriteCheckedChangedFlag = False
            Select Case f.SelectKbn
                Case frmFwkZipcodeSearch.SelectedType.ZipCodeAndAddress
                    zipCodeControl.IsOverWrite = True
                    addressControl1.IsOverWrite = True
                    addressControl2.IsOverWrite = True
                    zipCodeControl.Text = f.Zipcode
                    addressControl1.Text = f.Address
                    addressControl2.Clear()
                Case frmFwkZipcodeSearch.SelectedType.OnlyZipCode
                    zipCodeControl.IsOverWrite = True
                    zipCodeControl.Text = f.Zipcode
            End Select
            ' The flag is set back whichever case ran.
            Me.overWriteCheckedChangedFlag = True

            'F6ボタン表示制御
            FunctionControl()

        End Using
    End Sub
#End Region

#Region "制御"
    ''' <summary>
    ''' Enableの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()
        Dim nozeichi_zip As Boolean = txtNozeichiZip.IsOverWrite()
        Dim nozeichi_address_1 As Boolean = txtNozeichiAddress1.IsOverWrite()
        Dim nozeichi_address_2 As Boolean = txtNozeichiAddress2.IsOverWrite()
        Dim daihyousha_zip As Boolean = txtDaihyoshaZip.IsOverWrite()
        Dim daihyousha_address_1 As Boolean = txtDaihyoshaAddress1.IsOverWrite()
        Dim daihyousha_address_2 As Boolean = txtDaihyoshaAddress2.IsOverWrite()
        If nozeichi_zip = False AndAlso nozeichi_address_1 = False AndAlso nozeichi_address_2 = False Then
            btnAddressSearch1.Enabled = False
        Else
            btnAddressSearch1.Enabled = True
        End If
        If daihyousha_zip = False AndAlso daihyousha_address_1 = False AndAlso daihyousha_address_2 = False Then
            btnAddressSearch2.Enabled = False
        Else
            btnAddressSearch2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' フォーカスを受け取ったコントロールに応じてファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FunctionControl()
        ' The key setup follows the focused control's name. A zip control sets both F6 and F7, and
        ' an address control sets only F7. Focus anywhere else leaves both keys as they were.
        If Me.ActiveControl.Name.Equals(txtNozeichiZip.Name) Then
            SetF6F7Function(True)
        End If
        If Me.ActiveControl.Name.Equals(txtDaihyoshaZip.Name) Then
            SetF6F7Function(False)
        End If

        If Me.ActiveControl.Name.Equals(txtNozeichiAddress1.Name) OrElse _
   Me.ActiveControl.Name.Equals(txtNozeichiAddress2.Name) Then
            SetF7Function(True)
        End If
        If Me.ActiveControl.Name.Equals(txtDaihyoshaAddress1.Name) OrElse _
   Me.ActiveControl.Name.Equals(txtDaihyoshaAddress2.Name) Then
            SetF7Function(False)
        End If
    End Sub

    ''' <summary>
    ''' F6ボタン、F7ボタン押下で住所検索を行う場合のF6、F7ボタン表示制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF6F7Function(ByVal isNozeichi As Boolean)
        Dim address1 As JalnorexResultTextEditor
        Dim address2 As JalnorexResultTextEditor
        Dim zip As JalnorexResultMaskedEdit
        ' True selects the txtNozeichi controls and False selects the txtDaihyosha controls; both
        ' branches assign all three locals.
        If isNozeichi Then
            zip = txtNozeichiZip
            address1 = txtNozeichiAddress1
            address2 = txtNozeichiAddress2
        Else
            zip = txtDaihyoshaZip
            address1 = txtDaihyoshaAddress1
            address2 = txtDaihyoshaAddress2
        End If
        ' F6 (search from postal code) is offered only when the zip control itself is in overwrite
        ' mode, and its label is cleared when it is not.
        If (zip.IsOverWrite) Then
            Me.UclBaseFunction.F6Enabled = True
            Me.UclBaseFunction.F6KeyText = "郵便番号" & ControlChars.NewLine & "から検索"
        Else
            Me.UclBaseFunction.F6Enabled = False
            Me.UclBaseFunction.F6KeyText = String.Empty
        End If
        ' F7 follows the same any-of-three rule that SetEnabled uses for the search buttons.
        If (zip.IsOverWrite = False AndAlso address1.IsOverWrite = False _
            AndAlso address2.IsOverWrite = False) Then
            Me.UclBaseFunction.F7Enabled = False
            Me.UclBaseFunction.F7KeyText = String.Empty
        Else
            Me.UclBaseFunction.F7Enabled = True
            Me.UclBaseFunction.F7KeyText = "住所から" & ControlChars.NewLine & "検索"
        End If
    End Sub

    ''' <summary>
    ''' F7ボタン押下で住所検索を行う場合のF6、F7ボタン表示制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF7Function(ByVal isNozeichi As Boolean)
        Dim address1 As JalnorexResultTextEditor
        Dim address2 As JalnorexResultTextEditor
        Dim zip As JalnorexResultMaskedEdit
        If isNozeichi Then
            zip = txtNozeichiZip
            address1 = txtNozeichiAddress1
            address2 = txtNozeichiAddress2
        Else
            zip = txtDaihyoshaZip
            address1 = txtDaihyoshaAddress1
            address2 = txtDaihyoshaAddress2
        End If
        ' Same F7 rule as in SetF6F7Function; F6 is not touched here, so it keeps whatever state
        ' it had.
        If (zip.IsOverWrite = False AndAlso address1.IsOverWrite = False _
            AndAlso address2.IsOverWrite = False) Then
            Me.UclBaseFunction.F7Enabled = False
            Me.UclBaseFunction.F7KeyText = String.Empty
        Else
            Me.UclBaseFunction.F7Enabled = True
            Me.UclBaseFunction.F7KeyText = "住所から" & ControlChars.NewLine & "検索"
        End If
    End Sub

#End Region

#End Region

End Class

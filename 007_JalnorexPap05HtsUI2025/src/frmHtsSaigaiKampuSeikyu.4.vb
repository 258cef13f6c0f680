' Keeps the screen controls and the typed dataset rows in ShinkokushoInputData in step, and drives
' calculation, zip-code address lookup, button and function-key enabling, and two-page navigation.
' GetData copies control values into three rows: row 0 of the B010 table, row 0 of the common
' table, and the row for the current page, which GetCurrentPageDataRow picks from CurrentPageNo.
' The calculation methods send the whole input dataset to HtsSaigaiKampuSeikyuCalcLogicGW and
' merge the result back with SetCalcData. MovePage saves with GetData before it changes
' CurrentPageNo and reloads with SetData after. overWriteCheckedChangedFlag is cleared while the
' address helpers force IsOverWrite values, and set again afterwards.
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase

#Region "フィールド"

#End Region

#Region "データ取得"

    ''' <summary>
    ''' ユーザー操作でコントロールに設定されている値を
    ''' データセットテーブルに格納する処理。
    ''' </summary>
    Private Sub GetData()

        ' While IsSettingData is set, the method returns at once and copies nothing from the
        ' controls into the rows.
        If IsSettingData Then
            Exit Sub
        End If

        ' 現在のページのデータ行
        Dim drCurrent As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = GetCurrentPageDataRow()

        ' 共通情報のデータ行
        Dim drCommon As HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow _
        = Me.ShinkokushoInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon(0)

        ' B010(共通情報)のデータテーブルの行を取得
        Dim drB010 As HtsB010CommonData.M_HtsB010CommonRow _
        = Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

        ' B010(共通情報)
        ' 税務署名
        drB010.NZeimushoName = Me.txtZeimushoName.DBValue
        ' Each B010 field stores two things: the control's value and its IsOverWrite state, which
        ' goes into the paired *Kbn column.
        drB010.ZeimushoNameKbn = Me.txtZeimushoName.IsOverWrite
        ' 法人名フリガナ
        drB010.NHojinFurigana = Me.txtHojinFurigana.DBValue
        drB010.HojinFuriganaKbn = Me.txtHojinFurigana.IsOverWrite
        ' 法人名
        drB010.NHojinName = Me.txtHojinName.DBValue
        drB010.HojinNameKbn = Me.txtHojinName.IsOverWrite
        ' 納税地郵便番号
        drB010.NNozeichiZipCode = GetNValue(Me.txtNozeichiZip)
        drB010.NozeichiZipCodeKbn = Me.txtNozeichiZip.IsOverWrite
        ' 納税地住所
        drB010.NNozeichiAddress1 = Me.txtNozeichiAddress1.DBValue
        drB010.NNozeichiAddress2 = Me.txtNozeichiAddress2.DBValue
        ' The tax-address pair shares one Kbn column taken from address1's IsOverWrite. The
        ' representative's two address lines below each store their own.
        drB010.NozeichiAddressKbn = Me.txtNozeichiAddress1.IsOverWrite
        ' 電話番号
        drB010.NTel = Me.txtTel.DBValue
        drB010.TelKbn = Me.txtTel.IsOverWrite
        ' 代表者フリガナ
        drB010.NDaihyoshaFurigana = Me.txtDaihyoshaFurigana.DBValue
        drB010.DaihyoshaFuriganaKbn = Me.txtDaihyoshaFurigana.IsOverWrite
        ' 代表者氏名
        drB010.NDaihyosha = Me.txtDaihyoshaName.DBValue
        drB010.DaihyoshaKbn = Me.txtDaihyoshaName.IsOverWrite
        ' 代表者郵便番号
        drB010.NDaihyoshaZipCode = GetNValue(Me.txtDaihyoshaZip)
        drB010.DaihyoshaZipCodeKbn = Me.txtDaihyoshaZip.IsOverWrite
        ' 代表者住所１
        drB010.NDaihyoshaAddress1 = Me.txtDaihyoshaAddress1.DBValue
        drB010.DaihyoshaAddress1Kbn = Me.txtDaihyoshaAddress1.IsOverWrite
        ' 代表者住所２
        drB010.NDaihyoshaAddress2 = Me.txtDaihyoshaAddress2.DBValue
        drB010.DaihyoshaAddress2Kbn = Me.txtDaihyoshaAddress2.IsOverWrite
        ' 事業種目
        drB010.NJigyoShumokuName = Me.txtJigyoShumokuName.DBValue
        drB010.JigyoShumokuNameKbn = Me.txtJigyoShumokuName.IsOverWrite

        ' 個別情報

        ' 繰戻しの基となる災害欠損事業年度(自)
        drCurrent.NSaigaiKessonNendoFrom = Me.txtSaigaiKessonNendoFrom.DBValue
        ' 繰戻しの基となる災害欠損事業年度(至)
        drCurrent.NSaigaiKessonNendoTo = Me.txtSaigaiKessonNendoTo.DBValue
        ' 還付に係る事業年度(自)
        drCurrent.NKampuJigyoNendoFrom = Me.txtKampuJigyoNendoFrom.DBValue
        ' 還付に係る事業年度(至)
        drCurrent.NKampuJigyoNendoTo = Me.txtKampuJigyoNendoTo.DBValue

        ' 災害発生年月日
        drCurrent.NSaigaiDate = Me.txtSaigaiDate.DBValue
        ' 災害の状況等
        drCurrent.NSaigaiShosai = Me.txtSaigaiShosai.DBValue

        ' 災害による欠損金額
        drCurrent.NSaigaiKessonKingaku = Me.txtSaigaiKessonKingaku.DBValue
        ' 繰戻しにより還付を受ける災害欠損金額
        drCurrent.NKurimodoshiSaigaiKessonKingaku _
            = Me.txtKurimodoshiSaigaiKessonKingaku.DBValue
        ' This amount is the only page-specific field here that also stores an IsOverWrite state.
        ' The other drCurrent fields store only their value.
        drCurrent.KurimodoshiSaigaiKessonKingakuKbn = Me.txtKurimodoshiSaigaiKessonKingaku.IsOverWrite
        ' 所得金額
        drCurrent.NShotokuKingaku = Me.txtShotokuKingaku.DBValue
        ' 既に繰り戻した欠損金額
        drCurrent.NKiKurimodoshiKingaku = Me.txtKiKurimodoshiKingaku.DBValue
        ' 差引所得金額
        drCurrent.NSashihikiShotokuKingaku = Me.txtSashihikiShotokuKingaku.DBValue
        ' 確定法人税額
        drCurrent.NKakuteiHojinZeigaku = Me.txtKakuteiHojinZeigaku.DBValue
        ' 仮装経理に基づく過大申告の更正に伴う控除法人税額
        drCurrent.NKasoKeiriKojoZeigaku = Me.txtKasoKeiriKojoZeigaku.DBValue
        ' 控除税額
        drCurrent.NKojoZeigaku = Me.txtKojoZeigaku.DBValue
        ' 使途秘匿金税額
        drCurrent.NShitoHitokuZeigaku = Me.txtShitoHitokuZeigaku.DBValue
        ' 土地譲渡税額
        drCurrent.NTochiJotoZeigaku = Me.txtTochiJotoZeigaku.DBValue
        ' リース取戻し税額
        drCurrent.NLeaseTorimodoshiZeigaku = Me.txtLeaseTorimodoshiZeigaku.DBValue
        ' 法人税額
        drCurrent.NHojinZeigaku = Me.txtHojinZeigaku.DBValue
        ' 既に還付を受けた税額
        drCurrent.NKiKampuZeigaku = Me.txtKiKampuZeigaku.DBValue
        ' 差引法人税額
        drCurrent.NSashihikiHojinZeigaku = Me.txtSashihikiHojinZeigaku.DBValue
        ' 還付金額
        drCurrent.NKampuKingaku = Me.txtKampuKingaku.DBValue
        ' 提出期限
        drCurrent.NLimitDate = Me.txtLimitDate.DBValue

        ' 申告書提出日
        drCurrent.NShinkokushoDate = Me.txtShinkokushoDate.DBValue

        ' 還付金融機関銀行名
        drCommon.NKampuKinyuBankName = Me.txtKampuKinyuBankName.DBValue
        ' Bank details go to the common row, not drCurrent, so both pages share one set. The Kbn
        ' value is read from SelectedItem.Value, so the combo must have an item selected when this
        ' runs.
        drCommon.NKampuKinyuBankKbn = Me.cboKampuKinyuBankKbn.SelectedItem.Value
        ' 還付金融機関支店名
        drCommon.NKampuKinyuShitenName = Me.txtKampuKinyuShitenName.DBValue
        drCommon.NKampuKinyuShitenKbn = Me.cboKampuKinyuShitenKbn.SelectedItem.Value
        ' 還付金融機関預金種類
        drCommon.KampuKinyuYokinShurui = Me.cboKampuKinyuYokinShurui.Text
        ' 還付金融機関口座番号
        drCommon.NKampuKinyuKozaNumber = Me.txtKampuKinyuKozaNumber.DBValue
        ' ゆうちょ銀行記号
        drCommon.NKampuKinyuYuchoSign = Me.txtKampuKinyuYuchoSign.DBValue
        ' ゆうちょ銀行番号
        drCommon.NKampuKinyuYuchoNumber = Me.txtKampuKinyuYuchoNumber.DBValue
        ' 郵便局名
        drCommon.NKampuKinyuYubinName = Me.txtKampuKinyuYubinName.DBValue
        ' B010(共通情報)
        ' 事務所名
        drB010.NHtsJimushoName = Me.txtJimushoName.DBValue
        drB010.HtsJimushoNameKbn = Me.txtJimushoName.IsOverWrite

        ' 税理士等署名
        drB010.NZeirishiName = Me.txtZeirishiName.DBValue
        drB010.ZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite

        ' e-Tax還付金通知希望区分
        drCommon.EtaxKampukinTuchiKbn = chkEtaxKampukinTuchiKbn.Checked()
    End Sub

#End Region

#Region "データ計算"

    ''' <summary>
    ''' データセットテーブルの値を計算する処理
    ''' コントロール上の計算
    ''' </summary>
    Private Sub CalcControlSaigaiKampuSeikyu()

        ' Converts the whole input dataset with ToDataSetShinkokushoData and sends it to the
        ' gateway's CalcControl. Unlike CalcBeppyoSaigaiKampuSeikyu, it neither reads the controls
        ' first nor refreshes them afterwards, so the rows must already be current.
        Dim outData As DataSet
        Dim businessLogic As HtsSaigaiKampuSeikyuCalcLogicGW _
        = New HtsSaigaiKampuSeikyuCalcLogicGW

        outData = New DataSet

        outData = businessLogic.CalcControl(Me.UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        ' SetCalcData merges the calculated tables from the returned dataset back into
        ' ShinkokushoInputData.
        SetCalcData(outData, Me.ShinkokushoInputData)

        ' Only the dataset returned by the gateway is disposed, once its values have been merged.
        outData.Dispose()

    End Sub

    ''' <summary>
    ''' データセットテーブルの値を計算する処理
    ''' 帳票上の計算
    ''' </summary>
    Private Sub CalcBeppyoSaigaiKampuSeikyu()


        ' Runs in a fixed order: GetData, then the gateway's CalcBeppyo, then SetCalcData, then
        ' SetData. This way the calculation sees the latest control values and the screen shows
        ' the results.
        Dim outData As DataSet
        Dim businessLogic As HtsSaigaiKampuSeikyuCalcLogicGW _
        = New HtsSaigaiKampuSeikyuCalcLogicGW

        outData = New DataSet

        ' この処理を Enter イベントに追加する場合、
        ' 処理の途中でアクティブコントロールを変更している処理があるため、
        ' 処理前にコントロールの値が取得できていないことがある
        GetData()

        outData = businessLogic.CalcBeppyo(Me.UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        SetCalcData(outData, Me.ShinkokushoInputData)
        ' Refreshes the controls from the merged rows. Without it the screen would keep showing
        ' the values from before the calculation.
        SetData()

        outData.Dispose()
    End Sub
#End Region

#Region "Splitぺージ動作ロジック"

    ''' <summary>
    ''' 郵便番号しらみつぶし系から住所への設定
    ''' </summary>
    ''' <param name="zipCodeControl">郵便番号</param>
    ''' <param name="addressControl1">強制的に上書きする住所１</param>
    ''' <param name="addressControl2">強制的に上書きする住所２</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetSerchAddressFromZipCode(ByVal zipCodeControl As JalnorexResultMaskedEdit, _
                                           ByVal addressControl1 As JalnorexResultTextEditor, _
                                           ByVal addressControl2 As JalnorexResultTextEditor)

        ' Looks up the zip control's text through the gateway and writes the first matching
        ' address into the address controls.
        Dim shinkokushoInputGW As New HtsShinkokushoInputBusinessLogicGW

        Dim dsZipCode As CmmZipCodeData = CType(shinkokushoInputGW.GetZipCodeData(Me.UserContext, zipCodeControl.Text), CmmZipCodeData)

        ' A Nothing result, an empty table set or a table with no rows all end the method. The
        ' address controls are then left as they were.
        If Not dsZipCode Is Nothing Then
            If dsZipCode.Tables.Count = 0 Then
                Exit Sub
            End If
            If dsZipCode.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If
            ' Select() with no filter returns every row of the first table as a typed array. When
            ' several rows match the zip code, only index 0 is used.
            Dim drAddress() As CmmZipCodeData.M_CmmZipCodeRow = CType(dsZipCode.Tables(0).Select(), CmmZipCodeData.M_CmmZipCodeRow())
            If drAddress.Length = 0 Then
                Exit Sub
            End If

            ' The flag stays False while both address controls are forced to IsOverWrite = True,
            ' and is set back to True right after. Code in the class that reads
            ' overWriteCheckedChangedFlag therefore sees False during these two assignments.
            overWriteCheckedChangedFlag = False
            addressControl1.IsOverWrite = True
            addressControl2.IsOverWrite = True
            overWriteCheckedChangedFlag = True

            ' Address1 gets the looked-up address and address2 is cleared, so an old second line
            ' does not stay next to the new address.
            addressControl1.DBValue = drAddress(0).NAddress
            addressControl2.Clear()
        End If

    End Sub

    ''' <summary>
    ''' 郵便番号しらみつぶし系
    ''' </summary>
    ''' <param name="zipCodeControl">郵便番号</param>
    ''' <param name="addressControl1">強制的に上書きする住所１</param>
    ''' <param name="addressControl2">強制的に上書きする住所２</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetZipCodeAddress(ByVal zipCodeControl As JalnorexResultMaskedEdit, _
                                           ByVal addressControl1 As JalnorexResultTextEditor, _
                                           ByVal addressControl2 As JalnorexResultTextEditor)

        ' The Using block disposes the dialog after the selection has been read and
        ' FunctionControl has run.
        Using zipDialog As New frmFwkZipcodeSearch

            zipDialog.StartPosition = FormStartPosition.CenterParent
            ' The search starts from the current address1 text. The zip control is passed to the
            ' dialog as its TargetControl.
            zipDialog.SearchName = addressControl1.Text
            zipDialog.TargetControl = zipCodeControl
            ' CustomTodofukenName is set to "すべて" and UseCustomTodofukenName is switched on before
            ' the dialog opens.
            zipDialog.CustomTodofukenName = "すべて"
            zipDialog.UseCustomTodofukenName = True

            FormController.Instance.ShowDialog(zipDialog, Me.ParentForm, Nothing)

            ' The flag is False for both selection branches and is restored at the end whichever
            ' branch ran, including when neither did.
            overWriteCheckedChangedFlag = False

            ' 選択ボタンを押された時の処理
            Select Case zipDialog.SelectKbn

                ' Select marks all three controls IsOverWrite, fills the zip code and address1
                ' from the dialog, and clears address2.
                Case frmFwkZipcodeSearch.SelectedType.Select
                    zipCodeControl.IsOverWrite = True
                    addressControl1.IsOverWrite = True
                    addressControl2.IsOverWrite = True

                    zipCodeControl.Text = zipDialog.Zipcode
                    addressControl1.Text = zipDialog.Address
                    addressControl2.Clear()

                ' Insert changes only the zip control and leaves both address lines as they were.
                ' Any other SelectKbn changes no control.
                Case frmFwkZipcodeSearch.SelectedType.Insert
                    zipCodeControl.IsOverWrite = True
                    zipCodeControl.Text = zipDialog.Zipcode

            End Select

            overWriteCheckedChangedFlag = True

            ' Re-evaluates SF6/SF7, because the IsOverWrite values those keys depend on may have
            ' just changed.
            FunctionControl()

        End Using
    End Sub

    ''' <summary>
    ''' 郵便番号検索ボタン使用可制御
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetEnabled()

        ' The button is disabled only when none of zip, address1 and address2 is IsOverWrite. For
        ' example, with zip False and address1 True, the button is enabled.
        If Not Me.txtNozeichiZip.IsOverWrite AndAlso Not Me.txtNozeichiAddress1.IsOverWrite AndAlso Not Me.txtNozeichiAddress2.IsOverWrite Then
            Me.btnAddressSearch1.Enabled = False
        Else
            Me.btnAddressSearch1.Enabled = True
        End If

        ' Same rule for the representative's zip code and two address lines, driving the second
        ' search button.
        If Not Me.txtDaihyoshaZip.IsOverWrite AndAlso Not Me.txtDaihyoshaAddress1.IsOverWrite AndAlso Not Me.txtDaihyoshaAddress2.IsOverWrite Then
            Me.btnAddressSearch2.Enabled = False
        Else
            Me.btnAddressSearch2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' アクティブコントロールに応じて
    ''' SF6 SF7を制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FunctionControl()

        ' Matches the active control by Name. A zip control updates both SF6 and SF7. An address
        ' control updates only SF7. Any other control leaves the keys as they were.
        If Me.ActiveControl.Name.Equals(Me.txtNozeichiZip.Name) Then

            SetSF6SF7Function(True)

        End If
        If Me.ActiveControl.Name.Equals(Me.txtDaihyoshaZip.Name) Then

            SetSF6SF7Function(False)

        End If
        ' Address controls update SF7 only, so SF6 keeps whatever state it had before.
        If Me.ActiveControl.Name.Equals(Me.txtNozeichiAddress1.Name) OrElse Me.ActiveControl.Name.Equals(txtNozeichiAddress2.Name) Then

            SetSF7Function(True)

        End If
        If Me.ActiveControl.Name.Equals(Me.txtDaihyoshaAddress1.Name) OrElse Me.ActiveControl.Name.Equals(txtDaihyoshaAddress2.Name) Then

            SetSF7Function(False)

        End If
    End Sub

    ''' <summary>
    ''' 前々期分、前期分のF6 ,F7 制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF6F7PageFunction()

        ' Page 1 disables F6 and labels F7 "前期分". Any other page number labels F6 "前々期分" and
        ' disables F7.
        If CurrentPageNo = 1 Then
            'F6制御
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F6KeyText = ""
            'F7制御
            UclBaseFunction.F7Enabled = True
            UclBaseFunction.F7KeyText = "前期分"
        Else
            'F6制御
            UclBaseFunction.F6Enabled = True
            UclBaseFunction.F6KeyText = "前々期分"
            'F7制御
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F7KeyText = ""
        End If

    End Sub

    ''' <summary>
    ''' SF6,SF7 - 納税地、代表者 上書き判定制御
    ''' </summary>
    ''' <param name="isNozeichi">trueの場合初期値はnozeichi,falseの場合初期値はdaihyoushaを使用する</param>
    ''' <remarks></remarks>
    Private Sub SetSF6SF7Function(ByVal isNozeichi As Boolean)

        Dim txtControlAddress1 As JalnorexResultTextEditor
        Dim txtControlAddress2 As JalnorexResultTextEditor
        Dim txtControlZipCode As JalnorexResultMaskedEdit

        ' Picks the tax-address group or the representative group, so one body serves both.
        If isNozeichi Then

            txtControlZipCode = Me.txtNozeichiZip
            txtControlAddress1 = Me.txtNozeichiAddress1
            txtControlAddress2 = Me.txtNozeichiAddress2

        Else

            txtControlZipCode = Me.txtDaihyoshaZip
            txtControlAddress1 = Me.txtDaihyoshaAddress1
            txtControlAddress2 = Me.txtDaihyoshaAddress2

        End If

        ' SF6 depends only on the zip control's IsOverWrite.
        If txtControlZipCode.IsOverWrite Then

            'SF6制御
            UclBaseFunction.SF6Enabled = True
            UclBaseFunction.SF6KeyText = "郵便番号" & vbCrLf & "から検索"

        Else
            'SF6制御
            UclBaseFunction.SF6Enabled = False
            UclBaseFunction.SF6KeyText = String.Empty

        End If

        ' SF7 uses the same rule as SetEnabled: it is enabled if any of zip, address1 or address2
        ' is IsOverWrite.
        If Not txtControlZipCode.IsOverWrite AndAlso Not txtControlAddress1.IsOverWrite AndAlso Not txtControlAddress2.IsOverWrite Then

            'SF7制御
            UclBaseFunction.SF7Enabled = False
            UclBaseFunction.SF7KeyText = String.Empty

        Else
            'SF7制御
            UclBaseFunction.SF7Enabled = True
            UclBaseFunction.SF7KeyText = "住所から" & vbCrLf & "検索"

        End If
    End Sub

    ''' <summary>
    ''' SF7 - 納税地、代表者 上書き判定制御
    ''' </summary>
    ''' <param name="isNozeichi">trueの場合初期値はnozeichi,falseの場合初期値はdaihyoushaを使用する</param>
    ''' <remarks></remarks>
    Private Sub SetSF7Function(ByVal isNozeichi As Boolean)

        Dim txtControlAddress1 As JalnorexResultTextEditor
        Dim txtControlAddress2 As JalnorexResultTextEditor
        Dim txtControlZipCode As JalnorexResultMaskedEdit

        If isNozeichi Then

            txtControlZipCode = Me.txtNozeichiZip
            txtControlAddress1 = Me.txtNozeichiAddress1
            txtControlAddress2 = Me.txtNozeichiAddress2

        Else

            txtControlZipCode = Me.txtDaihyoshaZip
            txtControlAddress1 = Me.txtDaihyoshaAddress1
            txtControlAddress2 = Me.txtDaihyoshaAddress2

        End If


        ' Same SF7 rule as in SetSF6SF7Function, but SF6 is left untouched.
        If Not txtControlZipCode.IsOverWrite AndAlso Not txtControlAddress1.IsOverWrite AndAlso Not txtControlAddress2.IsOverWrite Then

            'SF7制御
            UclBaseFunction.SF7Enabled = False
            UclBaseFunction.SF7KeyText = String.Empty

        Else
            'SF7制御
            UclBaseFunction.SF7Enabled = True
            UclBaseFunction.SF7KeyText = "住所から" & vbCrLf & "検索"

        End If
    End Sub

    ''' <summary>
    ''' 現在のページのデータ行取得
    ''' </summary>
    ''' <returns>現在のページのデータ行</returns> 
    ''' <remarks></remarks>
    Private Function GetCurrentPageDataRow() As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow

        ' 現在のページの行番号に対する行を取得
        Dim row As Integer = Me.CurrentPageNo

        ' 現在のページのデータ行
        Dim drCurrent As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow _
        = Me.ShinkokushoInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu(row - 1)

        ' The row index is CurrentPageNo - 1: page 1 reads row 0 and page 2 reads row 1. The table
        ' must hold a row for the current page.
        Return drCurrent

    End Function

    ''' <summary>
    ''' 前ページを表示します。
    ''' </summary>
    ''' <returns>ページ遷移成否</returns>
    ''' <remarks>ページ遷移が行われたとき True、行われないとき False を返します。</remarks> 
    Private Function MovePreviousPage() As Boolean

        ' Goes through MovePage, so the range check and the save-then-load order apply here too.
        Return Me.MovePage(-1)

    End Function

    ''' <summary>
    ''' 次ページを表示します。
    ''' </summary>
    ''' <returns>ページ遷移成否</returns>
    ''' <remarks>ページ遷移が行われたとき True、行われないとき False を返します。</remarks> 
    Private Function MoveNextPage() As Boolean

        Return Me.MovePage(1)

    End Function

    ''' <summary>
    ''' 指定したページ数だけ移動します。
    ''' </summary>
    ''' <returns>ページ遷移成否</returns>
    ''' <remarks>ページ遷移が行われたとき True、行われないとき False を返します。</remarks> 
    Private Function MovePage(ByVal moveCount As Integer) As Boolean

        Dim page As Integer

        ' Example: on page 2, MoveNextPage gives 3. The check below then returns False without
        ' calling GetData or changing the page.
        page = Me.CurrentPageNo + moveCount

        If page < 1 OrElse page > 2 Then
            Return False
        End If

        ' Saves the edits before CurrentPageNo changes, so they land in the old page's row. In the
        ' reverse order, the old page's control values would overwrite the new page's row.
        Me.GetData()

        Me.CurrentPageNo = page

        ' Loads the new page's row into the controls once CurrentPageNo points at it.
        Me.SetData()

        'フォーカスの戻し
        '補正：CalcBeppyo()の中で行なうとデータセット後にフォーカスが移動するため
        'データセットによる書式変更などができなくなる問題があります
        If Not Me.ActiveControl Is Nothing Then
            ' For text and masked editors, the active control is remembered. Focus then moves to
            ' btnAffirmation and back to that control.
            If TypeOf (Me.ActiveControl) Is JalnorexResultTextEditor OrElse TypeOf Me.ActiveControl Is JalnorexResultMaskedEdit Then
                Dim focusName As Control = Me.ActiveControl
                btnAffirmation.Focus()
                focusName.Focus()
            ElseIf TypeOf (Me.ActiveControl) Is JalnorexTelEditor Then
                ' The phone editor is a composite control, so the method records which of its
                ' three inner boxes has focus before moving focus away. If none of them does, Tel
                ' stays 0, no inner box is refocused and focus stays on btnAffirmation.
                Dim e As JalnorexTelEditor = CType(Me.ActiveControl, JalnorexTelEditor)
                '電話番号フォーカスのフラグ
                Dim Tel As Integer
                Select Case True
                    ' 電話番号１
                    Case e.txtTel1.Focused
                        Tel = 1
                        ' 電話番号２
                    Case e.txtTel2.Focused
                        Tel = 2
                        ' 電話番号３
                    Case e.txtTel3.Focused
                        Tel = 3
                    Case Else
                End Select
                btnAffirmation.Focus()
                Select Case True
                    Case Tel = 1
                        e.txtTel1.Focus()
                    Case Tel = 2
                        e.txtTel2.Focus()
                    Case Tel = 3
                        e.txtTel3.Focus()
                End Select
            End If
        End If

        ' Relabels F6/F7 for the new page before reporting success.
        SetF6F7PageFunction()


        Return True

    End Function

    ''' <summary>
    ''' 前期分１ページ目へ移動します。
    ''' </summary>
    ''' <remarks></remarks> 
    Private Sub MoveZenkibunPage()

        Dim hddrSaigaiKesson As HtsSaigaiKessonData.M_HtsSaigaiKessonRow
        ' Reads the two amounts from row 0 of M_HtsSaigaiKesson.
        hddrSaigaiKesson = Me.ShinkokushoInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson(0)

        ' 前期分を選択した場合、２ページ目以降に繰り戻し額が入力されていた場合表示位置を
        ' 自動的にずらす
        If hddrSaigaiKesson.KurimodoshiKessonKingaku1 = 0 AndAlso _
            hddrSaigaiKesson.KurimodoshiKessonKingaku2 <> 0 Then
            ' Example: amount1 = 0 and amount2 = 5000 sets page 2. Any nonzero amount1 leaves the
            ' page as it was. CurrentPageNo is set directly here, without GetData, SetData or the
            ' F6/F7 update that MovePage performs.
            Me.CurrentPageNo = 2
        End If

    End Sub

#End Region

End Class

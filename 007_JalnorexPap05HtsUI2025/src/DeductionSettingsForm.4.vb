' Loads values from the shared input-data rows into this page's controls, checks date ranges,
' shows or hides controls based on data values, and sets the era shown by date editors.
' QuoteBeppyo copies fields from row 0 of the B06x07, B06x24 and B06x24f1 tables, and clears one
' whole group when TekiyoKbn2 is "2". SetCboJigyoYoshikiKbn picks the combo index and stores it in
' nowJigyoYoshikiKbn.editRow. SetVisible reads the C06x05x06x03 row at that index, so the combo
' setup must run before it.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Infragistics.Win.UltraWinEditors
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

'----------------------------------------------------------
'作 成 日 付：09/09/2013
'処理概要　：様式2-5_(6)_3 (ロ．当該年度の欠格事由審査で用いる従業者等の人数)
'----------------------------------------------------------
Partial Public Class frmHtsC06x05x06x03

    Inherits frmHtsTreePageBase

#Region " 内部変数 "

    ' 事業実施体制補足のタブ上部のコンボの実施体制項目の情報を保持する構造体
    Private Structure strJigyoYoshikiKbn
        ''' <summary>
        ''' Index of the M_HtsC06x05x06x03 row being edited; it is copied from
        ''' cboJigyoYoshikiKbn.SelectedIndex and used by SetVisible to pick the row.
        ''' </summary>
        Dim editRow As Integer
    End Structure


#End Region


    ''' <summary>別表呼び出し</summary>
    ''' <remarks></remarks>
    Private Sub QuoteBeppyo()

        ' The flag stays True while controls are filled from data and is set back to False at the
        ' end of the method.
        IsSettingData = True
        ' Each source table is read only at row 0, and Item(0) on an empty typed table throws, so
        ' every table must hold a row before this runs.
        Dim B06x07Row As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07.Item(0)
        Dim B06x24Row As HtsB06x24Data.M_HtsB06x24Row = Me.ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24.Item(0)
        Dim B06x24f1Row As HtsB06x24f1Data.M_HtsB06x24f1Row = Me.ShinkokushoInputData.HtsB06x24f1Data.M_HtsB06x24f1.Item(0)

        ' A rate is copied only when its override flag is True, so IsOverWrite is then always
        ' True; when the flag is False the control keeps its current value.
        If B06x24Row.KeizokuKoyoshaKyuyoShikyuZokaRateKbn = True Then
            txtKeizokuKoyoshaKyuyoShikyuZokaRate.DBValue = B06x24Row.NKeizokuKoyoshaKyuyoShikyuZokaRate
            txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite = B06x24Row.KeizokuKoyoshaKyuyoShikyuZokaRateKbn
        End If
        If B06x24Row.KoyoshaKyuyoShikyuZokaRateKbn = True Then
            txtKoyoshaKyuyoShikyuZokaRate.DBValue = B06x24Row.NKoyoshaKyuyoShikyuZokaRate
            txtKoyoshaKyuyoShikyuZokaRate.IsOverWrite = B06x24Row.KoyoshaKyuyoShikyuZokaRateKbn
        End If

        '計算式使用欄

        '国内の事業主が雇用する労働者
        txtKokunaiKoyoshaKyuyoGaku.DBValue = B06x24f1Row.NKoyoshaKokunaiKyuyoShiharaiGaku

        '労基法で定める賃金（除く臨時）
        txtKyuyoShiharaiKinGaku.DBValue = B06x24f1Row.NKoyoshaShiharaiGaku

        '雇用安定助成金の支給を受ける主体として利用する雇用数 ［人］
        txtKoyoAnteiJoseiKingaku.DBValue = B06x24f1Row.NKoyoshaKoyoAnteiJoseikinGaku

        '比較様式事業年度期間
        txtHikakuJigyoNendoFrom.DBValue = B06x24f1Row.NHikakuKoyoshaJigyoNendoFrom
        txtHikakuJigyoNendoTo.DBValue = B06x24f1Row.NHikakuKoyoshaJigyoNendoTo

        '国内の事業主が雇用する労働者
        txtHikakuKokunaiKyuyoShikyuGakuSoto.DBValue = B06x24f1Row.NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto
        txtHikakuKokunaiKyuyoShikyuGaku.DBValue = B06x24f1Row.NHikakuKoyoshaKokunaiKyuyoShiharaiGaku

        '労基法で定める賃金（除く臨時）
        txtHikakuKyuyoShiharaiKinGakuSoto.DBValue = B06x24f1Row.NHikakuKoyoshaShiharaiGakuSoto
        txtHikakuKyuyoShiharaiKinGaku.DBValue = B06x24f1Row.NHikakuKoyoshaShiharaiGaku

        '雇用安定助成金の支給を受ける主体として利用する雇用数 ［人］
        txtHikakuKoyoAnteiJoseiKingakuSoto.DBValue = B06x24f1Row.NHikakuKoyoshaKoyoJoseiGakuSoto
        txtHikakuKoyoAnteiJoseiKingaku.DBValue = B06x24f1Row.NHikakuKoyoshaKoyoJoseiGaku

        '比較様式事業年度期間の月数
        txtHikakuJigyoTsukisuBunbo.DBValue = B06x24f1Row.NHikakuKoyoshaZenJigyoTsuki

        '雇用者の前年度給与総額（人件費）＋１
        If B06x24f1Row.HikakuKoyoshaCalcKyuyoGakuKbn = True Then
            ' Same override rule as the rates: value and IsOverWrite are set together only when
            ' the flag is True.
            txtHikakuKoyoshaKyuyoGaku.DBValue = B06x24f1Row.NHikakuKoyoshaCalcKyuyoGaku
            txtHikakuKoyoshaKyuyoGaku.IsOverWrite = B06x24f1Row.HikakuKoyoshaCalcKyuyoGakuKbn
        End If

        '比較様式の「継続雇用者の事業年度をまたいだ前年度比較給与」
        If B06x24f1Row.HikakuKoyoshaCalcChoseiKyuyoGakuKbn = True Then
            txtKeizokuKoyoshaHikakuKyuyoGaku.DBValue = B06x24f1Row.NHikakuKoyoshaCalcChoseiKyuyoGaku
            txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite = B06x24f1Row.HikakuKoyoshaCalcChoseiKyuyoGakuKbn
        End If

        ' The string compare means any TekiyoKbn2 other than "2", including empty, copies the
        ' B06x07 values; only "2" takes the branch that clears the same controls.
        If B06x24Row.TekiyoKbn2 <> "2" Then

            '前事業年度等適用事業
            'ロ．当該年度の欠格事由審査で用いる従業者等の人数
            '３）欠格事由審査で用いる前事業年度の継続雇用者の総額
            '雇用者の前年度給与総額（人件費）＋２
            txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = B06x07Row.NTekiyoKoyoshaKyuyoShikyuGaku

            '助成金等支給額
            txtTekiyoKyuyoTashaShiharaiGaku.DBValue = B06x07Row.NTekiyoKyuyoTashaShiharaiGaku

            '必要な「雇用数のべ人数」
            txtTekiyoKoyoAnteiJoseiGaku.DBValue = B06x07Row.NTekiyoKoyoAnteiJoseiGaku


            '４）欠格事由審査で用いる対象事業年度において雇用してきた継続雇用者に対する総支払額

            '事業年度期間（欠格事由）FROM
            txtZenJigyoNendoJigyoNendoFrom.DBValue = B06x07Row.NZenJigyoNendoJigyoNendoFrom

            '事業年度期間（欠格事由）TO
            txtZenJigyoNendoJigyoNendoTo.DBValue = B06x07Row.NZenJigyoNendoJigyoNendoTo

            '雇用者の給与総額（人件費）＋
            txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = B06x07Row.NZenJigyoNendoKoyoshaKyuyoShikyuGaku

            '助成金等支給額
            txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = B06x07Row.NZenJigyoNendoKyuyoTashaShiharaiGaku

            '必要な「雇用数のべ人数」
            txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = B06x07Row.NZenJigyoNendoKoyoAnteiJoseiGaku

            '当該年度比較給与
            If B06x07Row.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = True Then
                ' Unlike the clearing branch below, a False flag here leaves the control's value
                ' and override state as they were.
                txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = B06x07Row.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
                txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = B06x07Row.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn
            End If

            '補てんをするべき事業年度(欠格事由関係)
            '事業年度期間（欠格事由）FROM
            txtTokuteiKikanJigyoNendoFrom.DBValue = B06x07Row.NTokuteiKikanJigyoNendoFrom

            '事業年度期間（欠格事由）TO
            txtTokuteiKikanJigyoNendoTo.DBValue = B06x07Row.NTokuteiKikanJigyoNendoTo

            '「雇用者の給与総額」
            txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = B06x07Row.NTokuteiKoyoshaKyuyoShikyuGaku

            '補てんをするべき事業年度に受給した雇用保険法等の助成を活用することによって得られる「助成金額」
            txtTokuteiKyuyoTashaShiharaiGaku.DBValue = B06x07Row.NTokuteiKyuyoTashaShiharaiGaku

            '補てんをするべき事業年度における「対象被保険者を雇用した元受給資格者の再.．事業年度期間（欠格事由）TO
            txtTokuteiKoyoAnteiJoseiGaku.DBValue = B06x07Row.NTokuteiKoyoAnteiJoseiGaku

            '補てんをするべき事業年度の事業年度月数(欠格事由関係)…………（ア）
            txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue = B06x07Row.NTokuteiKikanJigyoNendoTsukisu

        Else

            ''前事業年度等適用事業
            'ロ．当該年度の欠格事由審査で用いる従業者等の人数
            '３）欠格事由審査で用いる前事業年度の継続雇用者の総額
            '雇用者の前年度給与総額（人件費）＋２
            txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = DBNull.Value

            '助成金等支給額
            txtTekiyoKyuyoTashaShiharaiGaku.DBValue = DBNull.Value

            '必要な「雇用数のべ人数」
            txtTekiyoKoyoAnteiJoseiGaku.DBValue = DBNull.Value


            '４）欠格事由審査で用いる対象事業年度において雇用してきた継続雇用者に対する総支払額

            '事業年度期間（欠格事由）FROM
            txtZenJigyoNendoJigyoNendoFrom.DBValue = DBNull.Value

            '事業年度期間（欠格事由）TO
            txtZenJigyoNendoJigyoNendoTo.DBValue = DBNull.Value

            '雇用者の給与総額（人件費）＋
            txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = DBNull.Value

            '助成金等支給額
            txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = DBNull.Value

            '必要な「雇用数のべ人数」
            txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = DBNull.Value

            '当該年度比較給与
            txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = DBNull.Value
            ' Clearing resets the override mark too, so an emptied field is not still shown as
            ' overwritten.
            txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = False

            '補てんをするべき事業年度(欠格事由関係)
            '事業年度期間（欠格事由）FROM
            txtTokuteiKikanJigyoNendoFrom.DBValue = DBNull.Value

            '事業年度期間（欠格事由）TO
            txtTokuteiKikanJigyoNendoTo.DBValue = DBNull.Value

            '「雇用者の給与総額」
            txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = DBNull.Value

            '補てんをするべき事業年度に受給した雇用保険法等の助成を活用することによって得られる「助成金額」
            txtTokuteiKyuyoTashaShiharaiGaku.DBValue = DBNull.Value

            '補てんをするべき事業年度における「対象被保険者を雇用した元受給資格者の再.．事業年度期間（欠格事由）TO
            txtTokuteiKoyoAnteiJoseiGaku.DBValue = DBNull.Value

            '補てんをするべき事業年度の事業年度月数(欠格事由関係)…………（ア）
            txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue = DBNull.Value

        End If

        ' Lowered only after both branches finish, so every assignment above runs with the flag
        ' raised.
        IsSettingData = False

    End Sub

    '----------------------------------------------------------
    'メソッド　：DateErrorCheck
    '戻り値　　：(Bool) True:エラー  False:エラーなし
    '機能　　　：指定された日付が、不整合となっていないかチェックする
    '----------------------------------------------------------
    Private Function DateErrorCheck(ByVal fromDate As Framework.UI.JalnorexDateTimeEditor3, ByVal toDate As Framework.UI.JalnorexDateTimeEditor3) As Boolean

        ' The checks run in order and stop at the first failure: only To filled, then only From
        ' filled, then To earlier than From; each failure marks the control or controls, shows the
        ' "Hts_Err_Date" message, moves focus, and returns True.
        If fromDate.DBValue Is DBNull.Value AndAlso toDate.DBValue IsNot DBNull.Value Then
            fromDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        ElseIf toDate.DBValue Is DBNull.Value AndAlso fromDate.DBValue IsNot DBNull.Value Then
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            toDate.Focus()
            Return True
        ElseIf toDate.Value < fromDate.Value Then
            fromDate.SetError()
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        End If
        ' False means none of the three mismatches was found.
        Return False

    End Function

    '----------------------------------------------------------
    'メソッド　：SetVisible
    '戻り値　　：なし
    '機能　　　：期末資本金額と期末従業員数により、マルチステークホルダー区分の表示を切り替える
    '----------------------------------------------------------
    Private Sub SetVisible()

        With ShinkokushoInputData
            Dim row As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row
            ' The capital comes from the row at editRow, so editRow must already hold a valid
            ' index, while the employee count comes from B06x07 row 0.
            row = .HtsC06x05x06x03Data.M_HtsC06x05x06x03.Item(nowJigyoYoshikiKbn.editRow)

            Dim row2 As HtsB06x07Data.M_HtsB06x07Row
            row2 = .HtsB06x07Data.M_HtsB06x07.Item(0)

            ' Shown when capital is at least 1,000,000,000 with at least 1000 employees, or when
            ' there are more than 2000 employees whatever the capital. Example: capital
            ' 500,000,000 with 2001 employees is shown, but 2000 employees with that capital is
            ' hidden.
            If (1000000000 <= row.KimatsuShihonkinGaku AndAlso 1000 <= row2.KimatsujugyoinSu) OrElse 2000 < row2.KimatsujugyoinSu Then
                chkMultiStakeHolderKbn.Visible = True
            Else
                chkMultiStakeHolderKbn.Visible = False
                ' A hidden checkbox is also unchecked, so a check made while it was visible does
                ' not stay on the data.
                chkMultiStakeHolderKbn.Checked = False
            End If

        End With

    End Sub

    ''' <summary>法人/個人/連結区分によるコントロール表示制御</summary>
    ''' <remarks></remarks>
    Private Sub SetIsHojinKojinRendoKbn()

        ' The capital box is enabled and reformatted only when the flag is False; when it is True
        ' this method changes nothing.
        If Me.isHojinKojinRendoKbn = False Then
            UIUtil.SetEnable(Me.txtKimatsuShihonkinGaku, True, UIUtil.TextState.Free)
            ' The grouping pattern with "-" as the negative prefix shows 1234567 as 1,234,567 and
            ' -5000 as -5,000.
            Me.txtKimatsuShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKimatsuShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        End If

    End Sub
    ''' <summary>事業実施体制（業務分掌の選択）の初期設定の関数を作成※シートが分かれてない場合</summary>
    ''' <remarks></remarks>
    Private Sub SetCboJigyoYoshikiKbn()

        Dim MHtsBasicInfoRow As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData.M_HtsBasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0)
        ' Three outcomes: "0" hides the label and combo and selects index 0; otherwise
        ' DenkiKyokyuGyoKbn True hides them and selects index 1; otherwise the combo stays visible
        ' at index 0.
        If MHtsBasicInfoRow.JigyoYoshikiKbn.Equals("0") Then
            lblJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.SelectedIndex = 0
        Else
            If MHtsBasicInfoRow.DenkiKyokyuGyoKbn = True Then

                lblJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.SelectedIndex = 1
            Else
                cboJigyoYoshikiKbn.SelectedIndex = 0
            End If
        End If

        MHtsBasicInfoRow = Nothing

        ' Store the chosen index so SetVisible reads the matching row; a later change to the combo
        ' is not reflected here until this method runs again.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex

    End Sub

    '================================================================================
    '==DateTimeEditor3の値のnullと西暦／和暦とを補正する関数======================================
    Private Sub InitDateTimeEditor3(ByVal dateTimeEditor3 As JalnorexDateTimeEditor3)

        Dim DateUtil As DateUtil

        ' Instance used below for era lookups: converting business-year dates to Japanese eras and
        ' reading the era collection.
        DateUtil = New DateUtil()

        'dateTimeEditor3のnullを空にする
        dateTimeEditor3.DBValue = DBNull.Value

        With dateTimeEditor3

            ' A configured era is used only when a user context exists and EraSetting is True;
            ' otherwise the name of the last entry in the era collection is shown.
            If UserContext IsNot Nothing AndAlso .EraSetting = True Then
                '元号の表示指定がある場合その設定に従う
                Select Case .DefaultEra
                    ' Era taken from the client's starting business-year date in the user context.
                    Case JalnorexDateTimeEditor3.DefaultEraSetting.FromJigyoNendo
                        '開始事業年度の元号を表示する
                        .cmbEra.Text = DateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo).Era
                    ' Era taken from the client's ending business-year date.
                    Case JalnorexDateTimeEditor3.DefaultEraSetting.ToJigyoNendo
                        '終了事業年度の元号を表示する
                        .cmbEra.Text = DateUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo).Era
                    ' Any other DefaultEra value falls back to the last era entry, the same as
                    ' when no era setting applies.
                    Case Else
                        '現在の日付の元号を表示する
                        .cmbEra.Text = DateUtil.JapaneseEraInfoCollectionInfo(DateUtil.JapaneseEraInfoCollectionCount - 1).Name
                End Select
            Else
                '元号の表示指定がない場合直近の和暦が表示される
                .cmbEra.Text = DateUtil.JapaneseEraInfoCollectionInfo(DateUtil.JapaneseEraInfoCollectionCount - 1).Name
            End If
        End With

    End Sub

End Class

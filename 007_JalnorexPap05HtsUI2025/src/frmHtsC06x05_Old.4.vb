' Drives one tax schedule page: it decides whether the JigyoYoshikiKbn combo is shown, switches
' amount boxes between input and result states with matching number formats, and toggles the F5
' key. It also sends the page data to the HtsC06x05CalcLogicGW service. Both flags come from the
' first M_HtsBasicInfo row of ShinkokushoInputData, and that object is also what goes to and comes
' back from the server. The recalculation paths run GetData, then the server call, then
' SetCalcData, then SetData(False), so screen values reach the server and the results reach the
' screen.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Partial Public Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

#Region " 構造体 "

    ''' <summary>
    ''' Holds the combo's selected index as the current value (nowJigyoYoshikiKbn.editRow), so later
    ''' code can compare a new selection against it.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        Public editRow As Integer
    End Structure

#End Region

#Region " Declartion "
#End Region

#Region "Set"
    ''' <summary>
    ''' The combo starts at index 0. When JigyoYoshikiKbn is "0", label and combo are hidden and
    ''' index 0 stays. Otherwise, when DenkiKyokyuGyoKbn is True, they are hidden and index 1 is
    ''' chosen. In any other case visibility is left as it was. The chosen index is then stored in
    ''' editRow.
    ''' </summary>
    Private Sub SetCboJigyoYoshikiKbn()
        cboJigyoYoshikiKbn.SelectedIndex = 0
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            If .JigyoYoshikiKbn.Equals("0") = True Then
                lblJigyoYoshikiKbn.Visible = False                   '新規作成なのに区分連動の項目が入力されていたとき用
                cboJigyoYoshikiKbn.Visible = False
            ElseIf .DenkiKyokyuGyoKbn = True Then
                lblJigyoYoshikiKbn.Visible = False                   '新規作成なのに区分連動の項目が入力されていたとき用
                cboJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.SelectedIndex = 1
            End If
        End With
        '前回値無し
        Me.nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex
    End Sub

    ''' <summary>
    ''' The four flags keep their defaults (visible, input, no change or init text) unless
    ''' JigyoYoshikiKbn is "1" and DenkiKyokyuGyoKbn is False. Only that case flips them and turns
    ''' every subtotal and total box below into a result box.
    ''' </summary>
    Private Sub SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn()
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            Dim IsVisible As Boolean = True
            Dim IsChangeText As Boolean = False
            Dim IsInitText As Boolean = False
            Dim IsInput As Boolean = True

            ' With any other JigyoYoshikiKbn value no box is re-enabled here, and only the
            ' subtotal block at the end runs with default flags.
            If .JigyoYoshikiKbn.Equals("1") = True Then
                ' Boxes 1, 2, 6, 9, 14 and the exploration deduction change only in this branch.
                ' Boxes 3 and 8 below change for both DenkiKyokyuGyoKbn values.
                If Not .DenkiKyokyuGyoKbn Then  '電気供給以外の事業の場合
                    IsChangeText = True
                    IsInput = False
                    IsVisible = False

                    '1.所得(損失)金額
                    HtsCommon.SetResultStateKbn(txt01ShotokuKobetsuShotoku, False, True, False)
                    ' Passing False replaces the last digit placeholder with '#'. For example,
                    ' Digit "#,##0" becomes "#,###".
                    txt01ShotokuKobetsuShotoku.Format = ConvertKingakuFormat(txt01ShotokuKobetsuShotoku.Format, False)
                    txt01ShotokuKobetsuShotoku.DisplayFormat = ConvertKingakuFormat(txt01ShotokuKobetsuShotoku.DisplayFormat, False)

                    '2.個別帰属損金額
                    UIUtil.SetEnable(txt02SonkinKobetsuKizokusonKingaku, True, UIUtil.TextState.Input)
                    txt02SonkinKobetsuKizokusonKingaku.Format = ConvertKingakuFormat(txt02SonkinKobetsuKizokusonKingaku.Format, False)
                    txt02SonkinKobetsuKizokusonKingaku.DisplayFormat = ConvertKingakuFormat(txt02SonkinKobetsuKizokusonKingaku.DisplayFormat, False)

                    '6.移転資産の譲渡利益額
                    UIUtil.SetEnable(txt06ItenShisanJodoRieki, True, UIUtil.TextState.Input)
                    txt06ItenShisanJodoRieki.Format = ConvertKingakuFormat(txt06ItenShisanJodoRieki.Format, False)
                    txt06ItenShisanJodoRieki.DisplayFormat = ConvertKingakuFormat(txt06ItenShisanJodoRieki.DisplayFormat, False)

                    '9.外国事業に係る外国法人税額
                    UIUtil.SetEnable(txt09GaikokuJigyoGaikokuHojinzei, True, UIUtil.TextState.Input)
                    txt09GaikokuJigyoGaikokuHojinzei.Format = ConvertKingakuFormat(txt09GaikokuJigyoGaikokuHojinzei.Format, False)
                    txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat = ConvertKingakuFormat(txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat, False)

                    '14.非適格合併に係る移転資産の譲渡利益額又は譲渡損失額
                    UIUtil.SetEnable(txt14HitekikakugoItenshisanJodoSonshitsu, True, UIUtil.TextState.Input)
                    txt14HitekikakugoItenshisanJodoSonshitsu.Format = ConvertKingakuFormat(txt14HitekikakugoItenshisanJodoSonshitsu.Format, False)
                    txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat = ConvertKingakuFormat(txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat, False)

                    '新鉱床探鉱費の特別控除額
                    UIUtil.SetEnable(txtShinKoshoTankoSpecialKojo, True, UIUtil.TextState.Input)
                    txtShinKoshoTankoSpecialKojo.Format = ConvertKingakuFormat(txtShinKoshoTankoSpecialKojo.Format, False)
                    txtShinKoshoTankoSpecialKojo.DisplayFormat = ConvertKingakuFormat(txtShinKoshoTankoSpecialKojo.DisplayFormat, False)

                End If

                '3.海外投資等損失準備金繰入
                UIUtil.SetEnable(txt03KaigaiToshiSonshitsuKuriire, True, UIUtil.TextState.Input)
                ' Reached whenever JigyoYoshikiKbn is "1", whatever DenkiKyokyuGyoKbn holds.
                txt03KaigaiToshiSonshitsuKuriire.Format = ConvertKingakuFormat(txt03KaigaiToshiSonshitsuKuriire.Format, False)
                txt03KaigaiToshiSonshitsuKuriire.DisplayFormat = ConvertKingakuFormat(txt03KaigaiToshiSonshitsuKuriire.DisplayFormat, False)

                '8.海外損失準備金戻入
                UIUtil.SetEnable(txt08KaigaiSonshitsuJunbikinReinyu, True, UIUtil.TextState.Input)
                txt08KaigaiSonshitsuJunbikinReinyu.Format = ConvertKingakuFormat(txt08KaigaiSonshitsuJunbikinReinyu.Format, False)
                txt08KaigaiSonshitsuJunbikinReinyu.DisplayFormat = ConvertKingakuFormat(txt08KaigaiSonshitsuJunbikinReinyu.DisplayFormat, False)
            End If

            '7.小計
            HtsCommon.SetResultStateKbn(txt07Shokei, IsChangeText, IsInitText, IsInput)
            ' IsVisible is passed as isRendoOnly. When True, the last digit becomes '0' ("#,##0"
            ' stays "#,##0"). In the "1" and non-Denki case it is False and gives '#'.
            txt07Shokei.Format = ConvertKingakuFormat(txt07Shokei.Format, IsVisible)
            txt07Shokei.DisplayFormat = ConvertKingakuFormat(txt07Shokei.DisplayFormat, IsVisible)
            '15.小計
            HtsCommon.SetResultStateKbn(txt15Shokei, IsChangeText, IsInitText, IsInput)
            txt15Shokei.Format = ConvertKingakuFormat(txt15Shokei.Format, IsVisible)
            txt15Shokei.DisplayFormat = ConvertKingakuFormat(txt15Shokei.DisplayFormat, IsVisible)
            '16.仮計
            HtsCommon.SetResultStateKbn(txt16KariKei, IsChangeText, IsInitText, IsInput)
            txt16KariKei.Format = ConvertKingakuFormat(txt16KariKei.Format, IsVisible)
            txt16KariKei.DisplayFormat = ConvertKingakuFormat(txt16KariKei.DisplayFormat, IsVisible)
            '18.再仮計
            HtsCommon.SetResultStateKbn(txt18SaiKariKei, IsChangeText, IsInitText, IsInput)
            txt18SaiKariKei.Format = ConvertKingakuFormat(txt18SaiKariKei.Format, IsVisible)
            txt18SaiKariKei.DisplayFormat = ConvertKingakuFormat(txt18SaiKariKei.DisplayFormat, IsVisible)
            '20.鉱物所得
            HtsCommon.SetResultStateKbn(txt20KobutsuShotoku, IsChangeText, IsInitText, IsInput)
            txt20KobutsuShotoku.Format = ConvertKingakuFormat(txt20KobutsuShotoku.Format, IsVisible)
            txt20KobutsuShotoku.DisplayFormat = ConvertKingakuFormat(txt20KobutsuShotoku.DisplayFormat, IsVisible)
            '23.小計
            HtsCommon.SetResultStateKbn(txt23Shokei, IsChangeText, IsInitText, IsInput)
            txt23Shokei.Format = ConvertKingakuFormat(txt23Shokei.Format, IsVisible)
            txt23Shokei.DisplayFormat = ConvertKingakuFormat(txt23Shokei.DisplayFormat, IsVisible)
            '24.所得金額差引計
            HtsCommon.SetResultStateKbn(txt24ShotokuKingakuSashihikiKei, IsChangeText, IsInitText, IsInput)
            txt24ShotokuKingakuSashihikiKei.Format = ConvertKingakuFormat(txt24ShotokuKingakuSashihikiKei.Format, IsVisible)
            txt24ShotokuKingakuSashihikiKei.DisplayFormat = ConvertKingakuFormat(txt24ShotokuKingakuSashihikiKei.DisplayFormat, IsVisible)
            '27.所得金額差引計
            HtsCommon.SetResultStateKbn(txt27ShotokuKingakuSashihikiKei, IsChangeText, IsInitText, IsInput)
            txt27ShotokuKingakuSashihikiKei.Format = ConvertKingakuFormat(txt27ShotokuKingakuSashihikiKei.Format, IsVisible)
            txt27ShotokuKingakuSashihikiKei.DisplayFormat = ConvertKingakuFormat(txt27ShotokuKingakuSashihikiKei.DisplayFormat, IsVisible)
            '所得金額合計
            HtsCommon.SetResultStateKbn(txtShotokuTotal, IsChangeText, IsInitText, IsInput)
            txtShotokuTotal.Format = ConvertKingakuFormat(txtShotokuTotal.Format, IsVisible)
            txtShotokuTotal.DisplayFormat = ConvertKingakuFormat(txtShotokuTotal.DisplayFormat, IsVisible)
        End With
    End Sub

    ''' <summary>
    ''' Only boxes whose result state is Init or Change get IsOverWrite set. A box in Input state is
    ''' left untouched whatever isOverWrite says.
    ''' </summary>
    Private Sub SetIsOverWrite(ByVal ctrl As JalnorexResultNumericEditor, ByVal isOverWrite As Boolean)
        '任意転記項目の場合
        If UIUtil.GetResultTextState(ctrl) = UIUtil.TextState.Init OrElse UIUtil.GetResultTextState(ctrl) = UIUtil.TextState.Change Then
            ctrl.IsOverWrite = isOverWrite
        End If
    End Sub

    Private Sub EnabledFunction()
        ' Paired with DisabledFunction, which clears this label and disables F5 again.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub

    Private Sub DisabledFunction()
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False
    End Sub
#End Region

#Region "Calc"
    ''' <summary>
    ''' Sends the current ShinkokushoInputData to CalcControl and merges the returned tables back.
    ''' Unlike CalcBeppyoHtsC06x05_Old it neither reads the screen first nor refreshes it
    ''' afterwards, so callers must handle that themselves.
    ''' </summary>
    Private Sub CalcControlHtsC06x05_Old()
        Dim svc As New HtsC06x05CalcLogicGW
        Dim ds As New DataSet

        'サーバーからの計算値を設定
        ds = svc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '取得したデータをテーブルにセット
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        ' Disposes the DataSet the service returned and drops both references.
        ds.Dispose()
        ds = Nothing

        svc = Nothing
    End Sub

    ''' <summary>
    ''' GetData runs before the server call so that edits still on screen are part of what is sent.
    ''' SetData(False) then writes the merged results back to the controls.
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x05_Old()
        Dim svc As New HtsC06x05CalcLogicGW
        Dim ds As New DataSet

        'データリセット
        GetData()

        'サーバーからの計算値を設定
        ds = svc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '取得したデータをテーブルにセット
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        'データセット
        SetData(False)

        ds.Dispose()
        ds = Nothing

        svc = Nothing
    End Sub

    ''' <summary>
    ''' Read-only boxes never start a recalculation. Editable ones start it only when at least one
    ''' of the three linked boxes is Modified.
    ''' </summary>
    Private Sub CalcBeppyoRendoKbnHtsC06x05_Old(ByVal ctrl As JalnorexNumericEditor)
        If Not ctrl.ReadOnly Then
            ' Leaving a box without any of the three linked boxes edited skips the server round
            ' trip.
            If Not Me.txt06ItenShisanJodoRieki.Modified AndAlso _
                Not Me.txt14HitekikakugoItenshisanJodoSonshitsu.Modified AndAlso _
                Not Me.txtShinKoshoTankoSpecialKojo.Modified Then
                Exit Sub
            End If

            ' Same GetData, CalcBeppyo, SetCalcData, SetData(False) sequence as
            ' CalcBeppyoHtsC06x05_Old.
            Dim svc As New HtsC06x05CalcLogicGW
            Dim ds As New DataSet

            'データリセット
            GetData()

            'サーバーからの計算値を設定
            ds = svc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

            '取得したデータをテーブルにセット
            HtsCommon.SetCalcData(ds, ShinkokushoInputData)

            'データセット
            SetData(False)

            ds.Dispose()
            ds = Nothing

            svc = Nothing

            ' Clearing the flags after the recalculation means the next call exits early unless
            ' one of these boxes is edited again.
            Me.txt06ItenShisanJodoRieki.Modified = False
            Me.txt14HitekikakugoItenshisanJodoSonshitsu.Modified = False
            Me.txtShinKoshoTankoSpecialKojo.Modified = False
        End If
    End Sub
#End Region

#Region "ConvertFormat"
    ''' <summary>
    ''' Works only on integer patterns. If Digit has a '.' after its first character, the format
    ''' comes back unchanged. Otherwise only the last character is swapped, so "###,##0" with
    ''' isRendoOnly False becomes "###,###". Zero and Null are then set to empty strings.
    ''' </summary>
    Private Function ConvertKingakuFormat(ByVal format As GrapeCity.Win.Input.NumberFormat, ByVal isRendoOnly As Boolean) As GrapeCity.Win.Input.NumberFormat
        Dim outFormat As String = format.Digit

        If 0 < outFormat.IndexOf("."c) Then
            Return format
        End If

        If isRendoOnly Then
            outFormat = outFormat.Substring(0, outFormat.Length - 1) & "0"
        Else
            outFormat = outFormat.Substring(0, outFormat.Length - 1) & "#"
        End If

        ' The changed format object is returned, and callers assign it back to the same property
        ' they read it from.
        format.Digit = outFormat
        format.Zero = ""
        format.Null = ""

        Return format
    End Function

    ''' <summary>
    ''' Same rule as the NumberFormat overload, applied to the DisplayFormat type so input and
    ''' display patterns stay in step.
    ''' </summary>
    Private Function ConvertKingakuFormat(ByVal format As GrapeCity.Win.Input.NumberDisplayFormat, ByVal isRendoOnly As Boolean) As GrapeCity.Win.Input.NumberDisplayFormat
        Dim outFormat As String = format.Digit

        If 0 < outFormat.IndexOf("."c) Then
            Return format
        End If

        If isRendoOnly Then
            outFormat = outFormat.Substring(0, outFormat.Length - 1) & "0"
        Else
            outFormat = outFormat.Substring(0, outFormat.Length - 1) & "#"
        End If

        format.Digit = outFormat
        format.Zero = ""
        format.Null = ""

        Return format
    End Function
#End Region

End Class

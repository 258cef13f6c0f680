' Sets input states, number formats and recalculation for a tax-schedule page, driven by the first
' row of the basic-info data. The business-category flag JigyoYoshikiKbn and the DenkiKyokyuGyoKbn
' flag decide three things: whether the category combo is hidden, which amount boxes are enabled,
' and whether total boxes keep a zero digit in their format. Recalculation goes through
' HtsC06x05CalcLogicGW. ShinkokushoInputData is sent as a DataSet, the result is merged back with
' HtsCommon.SetCalcData, and the schedule routines move values between the screen and the data
' with GetData and SetData. ConvertKingakuFormat rewrites the last digit placeholder of a format
' and blanks zero and null display.
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase


#Region "定数"

#Region "構造体"
    ''' <summary>
    ''' 事業区分の行インデックス格納先
    ''' Startがコンボボックスのインデックスを0スタートではなく1スタートで配置する場合
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure strJigyoYoshikiKbn
        ''' <summary>インデックス</summary>
        Public editRow As Integer
    End Structure


#End Region

#End Region

#Region "メンバ"

#End Region

#Region "コンボ処理"
#Region "事業区分　読込処理"

    ''' <summary>
    ''' 事業区分コンボ設定処理
    ''' </summary>
    ''' <remarks>コンボへの設定は行わないが、
    ''' 事業区分に該当するコントロールの表示制御を行う</remarks>
    Private Sub SetCboJigyoYoshikiKbn()

        '初期表示は普通法人（事業年度における所得の金額の計算に関する明細書）を選択
        cboJigyoYoshikiKbn.SelectedIndex = 0

        ' Only the first basic-info row is read. Category "0" hides the combo and keeps index 0.
        ' Otherwise a True DenkiKyokyuGyoKbn hides it and forces index 1. Any other case leaves
        ' the combo visible at index 0.
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            '「免除法人」の場合「免除法人」を選択し、グレーアウト
            If .JigyoYoshikiKbn.Equals("0") Then
                lblJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.Visible = False
                '上記以外で電気ガス供給業を営むか否かのチェックがある場合
                '「保険業法等により超えて適用されるもの」をグレーアウトしデフォルト選択
            ElseIf .DenkiKyokyuGyoKbn = True Then
                lblJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.SelectedIndex = 1
            End If
        End With

        ' This runs after the branches, so the stored row is the forced index 1 in the
        ' DenkiKyokyuGyoKbn case rather than the initial 0.
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex

    End Sub

#End Region

#End Region

#Region "コントロール状態設定"
    ''' <summary>
    ''' 入力不可状態を設定する
    ''' </summary>
    ''' <remarks>入力不可状態で表示色を変える必要があるので
    ''' 個別処理とする</remarks>
    Private Sub SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn()

        ' These defaults hold for every case except category "1" without DenkiKyokyuGyoKbn. In
        ' those cases the totals below get SetResultStateKbn(False, False, True), and their
        ' formats end in "0".
        Dim calcState As Boolean = True
        Dim inputState As Boolean = False
        Dim beppyoState As Boolean = False
        Dim denkiState As Boolean = True

        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            '事業区分が「適用除外事業者」の場合、計算結果の欄も入力不可
            '（空白扱い）とする

            '事業区分コンボによるグレーアウト対象を示す区分
            '事業区分が「適用除外事業者」、「 金融商品取引業等を営む内国法人」、
            '「保険業法等により超えて適用されるもの」
            '事業区分コンボがグレーの場合入力不可の扱いとする
            If .JigyoYoshikiKbn.Equals("1") Then
                ' The flags are flipped only when the category is "1" and the flag is False. The
                ' totals then get (True, False, False) and formats ending in "#"; for example, a
                ' Digit of "#,##0" becomes "#,###".
                If .DenkiKyokyuGyoKbn = False Then
                    beppyoState = True
                    denkiState = False
                    calcState = False

                    ' Unlike the totals, txt01 always gets the argument pattern (False, True,
                    ' False) here, whatever the flags above hold.
                    HtsCommon.SetResultStateKbn(txt01ShotokuKobetsuShotoku, False, True, False)

                    txt01ShotokuKobetsuShotoku.Format = ConvertKingakuFormat(txt01ShotokuKobetsuShotoku.Format, False)
                    txt01ShotokuKobetsuShotoku.DisplayFormat = ConvertKingakuFormat(txt01ShotokuKobetsuShotoku.DisplayFormat, False)

                    ' Each box in this branch is enabled with TextState.None, and both its Format
                    ' and DisplayFormat go through ConvertKingakuFormat with False. Its last digit
                    ' placeholder becomes "#", and zero or null shows as blank.
                    UIUtil.SetEnable(txt02SonkinKobetsuKizokusonKingaku, True, UIUtil.TextState.None)

                    txt02SonkinKobetsuKizokusonKingaku.Format = ConvertKingakuFormat(txt02SonkinKobetsuKizokusonKingaku.Format, False)
                    txt02SonkinKobetsuKizokusonKingaku.DisplayFormat = ConvertKingakuFormat(txt02SonkinKobetsuKizokusonKingaku.DisplayFormat, False)


                    ' txt06 is one of the five boxes whose Modified flags
                    ' CalcBeppyoRendoKbnHtsC06x05 checks. The others are txt14,
                    ' txtShinKoshoTankoSpecialKojo, txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu
                    ' and txtPatentJotoSpecialKojoSogaku.
                    UIUtil.SetEnable(txt06ItenShisanJodoRieki, True, UIUtil.TextState.None)

                    txt06ItenShisanJodoRieki.Format = ConvertKingakuFormat(txt06ItenShisanJodoRieki.Format, False)
                    txt06ItenShisanJodoRieki.DisplayFormat = ConvertKingakuFormat(txt06ItenShisanJodoRieki.DisplayFormat, False)


                    UIUtil.SetEnable(txt09GaikokuJigyoGaikokuHojinzei, True, UIUtil.TextState.None)

                    txt09GaikokuJigyoGaikokuHojinzei.Format = ConvertKingakuFormat(txt09GaikokuJigyoGaikokuHojinzei.Format, False)
                    txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat = ConvertKingakuFormat(txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat, False)


                    UIUtil.SetEnable(txt14HitekikakugoItenshisanJodoSonshitsu, True, UIUtil.TextState.None)

                    txt14HitekikakugoItenshisanJodoSonshitsu.Format = ConvertKingakuFormat(txt14HitekikakugoItenshisanJodoSonshitsu.Format, False)
                    txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat = ConvertKingakuFormat(txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat, False)


                    UIUtil.SetEnable(txtShinKoshoTankoSpecialKojo, True, UIUtil.TextState.None)

                    txtShinKoshoTankoSpecialKojo.Format = ConvertKingakuFormat(txtShinKoshoTankoSpecialKojo.Format, False)
                    txtShinKoshoTankoSpecialKojo.DisplayFormat = ConvertKingakuFormat(txtShinKoshoTankoSpecialKojo.DisplayFormat, False)


                    UIUtil.SetEnable(txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, True, UIUtil.TextState.None)

                    txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Format = ConvertKingakuFormat(txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Format, False)
                    txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.DisplayFormat = ConvertKingakuFormat(txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.DisplayFormat, False)


                    UIUtil.SetEnable(txtPatentJotoSpecialKojoSogaku, True, UIUtil.TextState.None)

                    txtPatentJotoSpecialKojoSogaku.Format = ConvertKingakuFormat(txtPatentJotoSpecialKojoSogaku.Format, False)
                    txtPatentJotoSpecialKojoSogaku.DisplayFormat = ConvertKingakuFormat(txtPatentJotoSpecialKojoSogaku.DisplayFormat, False)

                End If

                ' These two boxes are enabled for every category "1" case, with or without
                ' DenkiKyokyuGyoKbn. For other categories, neither they nor the boxes above are
                ' changed by this method.
                UIUtil.SetEnable(txt03KaigaiToshiSonshitsuKuriire, True, UIUtil.TextState.None)
                txt03KaigaiToshiSonshitsuKuriire.Format = ConvertKingakuFormat(txt03KaigaiToshiSonshitsuKuriire.Format, False)
                txt03KaigaiToshiSonshitsuKuriire.DisplayFormat = ConvertKingakuFormat(txt03KaigaiToshiSonshitsuKuriire.DisplayFormat, False)

                UIUtil.SetEnable(txt08KaigaiSonshitsuJunbikinReinyu, True, UIUtil.TextState.None)
                txt08KaigaiSonshitsuJunbikinReinyu.Format = ConvertKingakuFormat(txt08KaigaiSonshitsuJunbikinReinyu.Format, False)
                txt08KaigaiSonshitsuJunbikinReinyu.DisplayFormat = ConvertKingakuFormat(txt08KaigaiSonshitsuJunbikinReinyu.DisplayFormat, False)

            End If

            ' Every total and result box below takes the same three flags and the same calcState.
            ' The boxes therefore always share one state and one format rule.
            HtsCommon.SetResultStateKbn(txt07Shokei, beppyoState, inputState, denkiState)
            txt07Shokei.Format = ConvertKingakuFormat(txt07Shokei.Format, calcState)
            txt07Shokei.DisplayFormat = ConvertKingakuFormat(txt07Shokei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt15Shokei, beppyoState, inputState, denkiState)
            txt15Shokei.Format = ConvertKingakuFormat(txt15Shokei.Format, calcState)
            txt15Shokei.DisplayFormat = ConvertKingakuFormat(txt15Shokei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt16KariKei, beppyoState, inputState, denkiState)
            txt16KariKei.Format = ConvertKingakuFormat(txt16KariKei.Format, calcState)
            txt16KariKei.DisplayFormat = ConvertKingakuFormat(txt16KariKei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt18SaiKariKei, beppyoState, inputState, denkiState)
            txt18SaiKariKei.Format = ConvertKingakuFormat(txt18SaiKariKei.Format, calcState)
            txt18SaiKariKei.DisplayFormat = ConvertKingakuFormat(txt18SaiKariKei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt20KobutsuShotoku, beppyoState, inputState, denkiState)
            txt20KobutsuShotoku.Format = ConvertKingakuFormat(txt20KobutsuShotoku.Format, calcState)
            txt20KobutsuShotoku.DisplayFormat = ConvertKingakuFormat(txt20KobutsuShotoku.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt23Shokei, beppyoState, inputState, denkiState)
            txt23Shokei.Format = ConvertKingakuFormat(txt23Shokei.Format, calcState)
            txt23Shokei.DisplayFormat = ConvertKingakuFormat(txt23Shokei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt24ShotokuKingakuSashihikiKei, beppyoState, inputState, denkiState)
            txt24ShotokuKingakuSashihikiKei.Format = ConvertKingakuFormat(txt24ShotokuKingakuSashihikiKei.Format, calcState)
            txt24ShotokuKingakuSashihikiKei.DisplayFormat = ConvertKingakuFormat(txt24ShotokuKingakuSashihikiKei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txt27ShotokuKingakuSashihikiKei, beppyoState, inputState, denkiState)
            txt27ShotokuKingakuSashihikiKei.Format = ConvertKingakuFormat(txt27ShotokuKingakuSashihikiKei.Format, calcState)
            txt27ShotokuKingakuSashihikiKei.DisplayFormat = ConvertKingakuFormat(txt27ShotokuKingakuSashihikiKei.DisplayFormat, calcState)

            HtsCommon.SetResultStateKbn(txtShotokuTotal, beppyoState, inputState, denkiState)
            txtShotokuTotal.Format = ConvertKingakuFormat(txtShotokuTotal.Format, calcState)
            txtShotokuTotal.DisplayFormat = ConvertKingakuFormat(txtShotokuTotal.DisplayFormat, calcState)
        End With
    End Sub

    ''' <summary>
    ''' Changes IsOverWrite only on boxes whose result text state is CalcData or InputData. A box in
    ''' any other state, such as TextState.None, keeps its current value.
    ''' </summary>
    Private Sub SetIsOverWrite(ByVal ctrl As JalnorexResultNumericEditor, ByVal isOverWrite As Boolean)

        If UIUtil.GetResultTextState(ctrl) = UIUtil.TextState.CalcData OrElse
          UIUtil.GetResultTextState(ctrl) = UIUtil.TextState.InputData Then
            ctrl.IsOverWrite = isOverWrite
        End If

    End Sub

    ''' <summary>
    ''' FunctionHelpの一部機能を利用可能にする
    ''' </summary>
    ''' <remarks>
    ''' ヘルプなど常に動作する機能以外を利用不能にする
    ''' </remarks>
    Private Sub EnabledFunction()
        ' Enables F5 and labels it 上書切替 (overwrite toggle). DisabledFunction below reverses both
        ' settings.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True

    End Sub

    ''' <summary>
    ''' FunctionHelp機能を利用不能にする
    ''' </summary>
    Private Sub DisabledFunction()
        ' Clearing the text as well as the enabled flag leaves F5 with no label while it cannot be
        ' pressed.
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False

    End Sub
#End Region

#Region "再計算"

    ''' <summary>コントロールの再計算処理</summary>
    Private Sub CalcControlHtsC06x05()
        ' Unlike the two schedule routines below, this calls neither GetData before nor SetData
        ' after. It works only on what ShinkokushoInputData already holds and does not redisplay
        ' the merged results itself.
        Dim calcGW As New HtsC06x05CalcLogicGW
        Dim result As New DataSet

        ' The whole input data is converted to a DataSet for the gateway, and SetCalcData merges
        ' the returned DataSet back into the same ShinkokushoInputData.
        result = calcGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(result, ShinkokushoInputData)

        ' The returned DataSet is disposed only after its contents have been merged.
        result.Dispose()
        result = Nothing
        calcGW = Nothing

    End Sub

    ''' <summary>別表の再計算処理</summary>
    Private Sub CalcBeppyoHtsC06x05()
        Dim calcGW As New HtsC06x05CalcLogicGW
        Dim result As New DataSet

        ' GetData must run before the conversion so that values typed on screen reach
        ' ShinkokushoInputData; otherwise the calculation would use the values held before
        ' editing.
        GetData()

        result = calcGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(result, ShinkokushoInputData)

        ' Pushes the merged results back onto the controls, completing the GetData → CalcBeppyo →
        ' SetCalcData → SetData order.
        SetData(False)
        result.Dispose()
        result = Nothing
        calcGW = Nothing

    End Sub

    ''' <summary>自動計算項目を別表の再計算処理</summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoRendoKbnHtsC06x05(ByVal ctrl As JalnorexNumericEditor)
        ' A read-only box cannot have been edited, so no recalculation is attempted for it.
        If ctrl.ReadOnly = True Then
            Exit Sub
        End If

        '自動計算の項目で変更があった場合再計算
        If txt06ItenShisanJodoRieki.Modified = False AndAlso
            txt14HitekikakugoItenshisanJodoSonshitsu.Modified = False AndAlso
            txtShinKoshoTankoSpecialKojo.Modified = False AndAlso
            txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Modified = False AndAlso
            txtPatentJotoSpecialKojoSogaku.Modified = False Then
            ' Returns when none of the five auto-calculated boxes has been edited since the last
            ' reset. A call after editing only other boxes therefore makes no gateway call.
            Exit Sub
        End If

        ' Follows the same GetData → CalcBeppyo → SetCalcData → SetData(False) order as
        ' CalcBeppyoHtsC06x05.
        Dim calcGW As New HtsC06x05CalcLogicGW
        Dim result As New DataSet
        GetData()

        result = calcGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(result, ShinkokushoInputData)

        SetData(False)
        result.Dispose()
        result = Nothing
        calcGW = Nothing

        '状態を元に戻す
        txt06ItenShisanJodoRieki.Modified = False
        ' All five flags are reset, not just the one for ctrl, and after SetData. The next call
        ' therefore skips recalculation until one of these boxes is edited again.
        txt14HitekikakugoItenshisanJodoSonshitsu.Modified = False
        txtShinKoshoTankoSpecialKojo.Modified = False
        txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Modified = False
        txtPatentJotoSpecialKojoSogaku.Modified = False
    End Sub
#End Region

#Region "フォーマット変換"

    ''' <summary>
    ''' Returns the format unchanged when Digit contains a '.' after its first character. Otherwise
    ''' it replaces the last character of Digit with "0" when isRendoOnly is True, or with "#" when
    ''' it is False, and sets Zero and Null to empty. For example, "###,##0" stays "###,##0" for
    ''' True and becomes "###,###" for False. Digit must be non-empty, because Substring(0, Length -
    ''' 1) is applied to it.
    ''' </summary>
    Private Function ConvertKingakuFormat(ByVal format As NumberFormat, ByVal isRendoOnly As Boolean) As NumberFormat
        Dim digit As String = format.Digit

        'ピリオドのみの表示の場合は、そのまま返す
        If 0 < digit.IndexOf("."c) Then
            ' Decimal formats keep their Zero and Null settings as well as their Digit.
            Return format
        End If

        If isRendoOnly = True Then
            digit = digit.Substring(0, digit.Length - 1) & "0"
        Else
            digit = digit.Substring(0, digit.Length - 1) & "#"
        End If

        format.Digit = digit
        'ゼロを空白表示にする
        format.Zero = ""
        format.Null = ""
        Return format
    End Function

    ''' <summary>
    ''' Applies the same rewrite as the NumberFormat overload to the display format, so a box's
    ''' Format and DisplayFormat stay in step when both are converted with the same flag.
    ''' </summary>
    Private Function ConvertKingakuFormat(ByVal format As NumberDisplayFormat, ByVal isRendoOnly As Boolean) As NumberDisplayFormat
        Dim digit As String = format.Digit

        'ピリオドのみの表示の場合は、そのまま返す
        If 0 < digit.IndexOf("."c) Then
            Return format
        End If

        If isRendoOnly = True Then
            digit = digit.Substring(0, digit.Length - 1) & "0"
        Else
            digit = digit.Substring(0, digit.Length - 1) & "#"
        End If

        format.Digit = digit
        'ゼロを空白表示にする
        format.Zero = ""
        format.Null = ""
        Return format
    End Function

#End Region

End Class

' Handles two function keys, the recalculation button and the loading of saved data for the form's
' two editable sheets, shtKasan and shtGensan, and its many amount text boxes. Shift+F7 pages the
' focused sheet; Shift+F8 copies a row in the focused sheet and then reruns CalcBeppyoHtsB04x01.
' The recalculation button runs GetData(True), then CalcHtsAllNoLimitCheck on
' ShinkokushoInputData, then SetData(True). SetData raises IsSettingData while three setters run
' in turn, and the header setter copies the first M_HtsB04 row into the text boxes. On page
' selection it also sets which result boxes show as input or result from the row's Kbn flags.
Imports Jalnorex.Pap05.Framework.Library.Services
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library.FunctionTarget
Imports Jalnorex.Pap05.Framework.Library.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.JalnorexTextBoxEx
Imports Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Data.DA.JalnorexDataAccessor
Imports Jalnorex.Pap05.Framework.Const
Imports Jalnorex.Pap05.Common.Data.DA
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase


    ''' <summary>
    ''' Acts only while FunctionControler.SF7Enabled is True, and only when one of the two sheets
    ''' has focus; with any other control focused the key does nothing.
    ''' </summary>
    Private Sub frmHtsB04Kani_SF7KeyDown() Handles Me.SF7KeyDown

        Try
            If FunctionControler.SF7Enabled = False Then Exit Sub
            ' If no control has focus, ActiveControl is Nothing, so reading Name throws; the Catch
            ' below reports that through ShowErrorMessage like any other error.
            Dim activeControlName As String = Me.ActiveControl.Name
            Select Case activeControlName
                Case shtKasan.Name
                    ' The same PageScroll(False) call is made on whichever sheet is focused, so
                    ' both sheets page the same way.
                    shtKasan.Controller.PageScroll(False)
                Case shtGensan.Name
                    shtGensan.Controller.PageScroll(False)
            End Select
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' Copies a row in the focused sheet and then recalculates; it is gated by SF8Enabled the same
    ''' way Shift+F7 is gated by SF7Enabled.
    ''' </summary>
    Private Sub frmHtsB04Kani_SF8KeyDown() Handles Me.SF8KeyDown

        Try
            If FunctionControler.SF8Enabled = False Then Exit Sub


            ' isFunctionShoriKbn stays True for the whole copy and recalculation and is reset in
            ' the Finally block, so it is cleared even when either step throws.
            isFunctionShoriKbn = True

            Dim activeControlName As String = Me.ActiveControl.Name
            Dim selectedRowNo As Integer
            Select Case activeControlName
                Case shtKasan.Name
                    ' CopyFlexibleRow returns a row number, and -1 is treated as nothing to follow
                    ' up. For example, a return of 5 puts False into column 7 of row 4 and moves
                    ' the active cell to column 0 of row 5.
                    selectedRowNo = CopyFlexibleRow(Me, shtKasan, 1)
                    If selectedRowNo > -1 Then
                        SetNValue(shtKasan, New Position(7, selectedRowNo - 1), False)
                        shtKasan.ActivePosition = New Position(0, selectedRowNo)
                    End If
                Case shtGensan.Name
                    ' Same steps as the shtKasan branch, so a change to one branch usually needs
                    ' the matching change in the other.
                    selectedRowNo = CopyFlexibleRow(Me, shtGensan, 1)
                    If selectedRowNo > -1 Then
                        SetNValue(shtGensan, New Position(7, selectedRowNo - 1), False)
                        shtGensan.ActivePosition = New Position(0, selectedRowNo)
                    End If
            End Select

            ' Runs after every Shift+F8 that passes the enabled check, even when no sheet had
            ' focus or CopyFlexibleRow returned -1.
            CalcBeppyoHtsB04x01()
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 再計算ボタンクリック処理
    ''' </summary>
    Private Sub btnReCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReCalc.Click
        ' The progress dialog is created before the Try so that the Finally block can dispose it
        ' on both success and error.
        Dim dlg As New JalnorexProgressDialog()
        Try
            dlg.Title = "処理中"
            dlg.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            dlg.UseWaitMessage = True
            dlg.Show()
            ' With no ShinkokushoInputData nothing is calculated, but the dialog is still shown
            ' and then disposed.
            If Not Me.ShinkokushoInputData Is Nothing Then
                ' The order matters: GetData runs before the calculation and SetData runs after
                ' it, so the boxes and sheets show the recalculated data with page-selection
                ' states applied.
                Me.GetData(True)
                CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                Me.SetData(True)
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        Finally
            dlg.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' IsSettingData is True only while the three setters run. They run in the order header values,
    ''' shtKasan detail rows, shtGensan detail rows.
    ''' </summary>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        Me.IsSettingData = True
        SetDataB04x(isPageSelect)
        SetDataB04xKasanMeisai(isPageSelect)
        SetDataB04xGenzanMeisai(isPageSelect)
        Me.IsSettingData = False
    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択による再設定フラグ</param>
    Private Sub SetDataB04x(ByVal isPageSelect As Boolean)
        ' Only the first M_HtsB04 row is used. With no rows nothing is set, and every box keeps
        ' whatever it showed before.
        If 0 < Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.Count Then
            Dim htsB04Row As HtsB04Data.M_HtsB04Row = ShinkokushoInputData.HtsB04Data.M_HtsB04(0)

            ' Each SetNValue call pairs one text box with one column of the row. To add a field,
            ' add a control and a matching line here; the four-box groups such as Shokei, Kei,
            ' Gokei and Sokei follow the same column pattern.
            SetNValue(txtNozeiJutoKin, htsB04Row.NTokiriekiNozeiJuto)
            SetNValue(txtTokiRiekiKessonGaku1, htsB04Row.NTokiriekiSogaku)
            SetNValue(txtTokiRiekiKessonGaku2, htsB04Row.NTokiriekiRyuho)
            SetNValue(txtTokiRiekiKessonHaito, htsB04Row.NTokiriekiShagaiHaito)
            SetNValue(txtTokiRiekiKessonOther, htsB04Row.NTokiriekiShagaiOther)
            SetNValue(txtKasanHojinZei1, htsB04Row.NSonkinSannyuHojinZeiSogaku)
            SetNValue(txtKasanHojinZei2, htsB04Row.NSonkinSannyuHojinZeiRyuho)
            SetNValue(txtKasanShichosonZei1, htsB04Row.NSonkinSannyuDofukemminZeiSogaku)
            SetNValue(txtKasanShichosonZei2, htsB04Row.NSonkinSannyuDofukemminZeiRyuho)
            SetNValue(txtKasanNozeiJutoKin1, htsB04Row.NSonkinSannyuNozeiJutoKinSogaku)
            SetNValue(txtKasanNozeiJutoKin2, htsB04Row.NSonkinSannyuNozeiJutoKinRyuho)
            SetNValue(txtKasanFutaiZei1, htsB04Row.NSonkinSannyuFutaizeiSogaku)
            SetNValue(txtKasanFutaiZei3, htsB04Row.NSonkinSannyuFutaizeiShagaiKingaku)
            SetNValue(txtKasanShokyakuChokagaku1, htsB04Row.NShokyakuChokagakuSogaku)
            SetNValue(txtKasanShokyakuChokagaku2, htsB04Row.NShokyakuChokagakuRyuho)
            SetNValue(txtYakuinKyuyoFusannyugaku1, htsB04Row.NSonkinFusannyuYakuinKyuyoSogaku)
            SetNValue(txtYakuinKyuyoFusannyugaku3, htsB04Row.NSonkinFusannyuYakuinKyuyoShagaiKingaku)
            SetNValue(txtKasanFusannyugaku, htsB04Row.NSonkinFusannyuKousaihiSogaku)
            SetNValue(txtKasanFusannyugaku3, htsB04Row.NSonkinFusannyuKousaihiShagaiKingaku)
            SetNValue(txtKasanShokei1, htsB04Row.NKasanTotalSogaku)
            SetNValue(txtKasanShokei2, htsB04Row.NKasanTotalRyuho)
            SetNValue(txtKasanShokei31, htsB04Row.NKasanTotalShagaiKingakuSotogaki)
            SetNValue(txtKasanShokei32, htsB04Row.NKasanTotalShagaiKingaku)
            SetNValue(txtGensanNinyoGaku1, htsB04Row.NTokininnyoGenkashokyakugakuSogaku)
            SetNValue(txtGensanNinyoGaku2, htsB04Row.NTokininnyoGenkashokyakugakuRyuho)
            SetNValue(txtGensanJigyoZeigaku1, htsB04Row.NNozeiJutoJigyoZeiSogaku)
            SetNValue(txtGensanJigyoZeigaku2, htsB04Row.NNozeiJutoJigyoZeiRyuho)
            SetNValue(txtGensanFusannyugaku1, htsB04Row.NEkikinFusannyuUketorihaitoSogaku)
            SetNValue(txtGensanFusannyugaku2, htsB04Row.NEkikinFusannyuUketorihaitoShagaiKingaku)
            SetNValue(txtGensanForeign1, htsB04Row.NEkikinFusannyuForeignSogaku)
            SetNValue(txtGensanForeign3, htsB04Row.NEkikinFusannyuForeignShagaiKingaku)
            SetNValue(txtGensanJuzo1, htsB04Row.NEkikinFusannyuJuzoSogaku)
            SetNValue(txtGensanJuzo3, htsB04Row.NEkikinFusannyuJuzoShagaiKingaku)
            SetNValue(txtGensanTekikakuGenbutsu1, htsB04Row.NEkikinFusannyuTekikakuGenbutsuSogaku)
            SetNValue(txtGensanTekikakuGenbutsu3, htsB04Row.NEkikinFusannyuTekikakuGenbutsuShagaiKingaku)
            SetNValue(txtGensanKagonoKanpuKin1, htsB04Row.NHojinZeiChukanKampuSogaku)
            SetNValue(txtGensanKagonoKanpuKin2, htsB04Row.NHojinZeiChukanKampuRyuho)
            '減算項目:くり戻し額
            SetNValue(txtGensanKurimodoshiKanpuKin1, htsB04Row.NKurimodoshiKampuSogaku)
            SetNValue(txtGensanKurimodoshiKanpuKin3, htsB04Row.NKurimodoshiKampuShagaiKingaku)
            ' The subtotal, total and grand total boxes are filled from stored columns like every
            ' other box, so their values come from the data, not from sums worked out here.
            SetNValue(txtGensanShokei1, htsB04Row.NGenzanTotalSogaku)
            SetNValue(txtGensanShokei2, htsB04Row.NGenzanTotalRyuho)
            SetNValue(txtGensanShokei31, htsB04Row.NGenzanTotalShagaiKingakuSotogaki)
            SetNValue(txtGensanShokei32, htsB04Row.NGenzanTotalShagaiKingaku)
            SetNValue(txtKariKei1, htsB04Row.NKariTotalSogaku)
            SetNValue(txtKariKei2, htsB04Row.NKariTotalRyuho)
            SetNValue(txtKariKei31, htsB04Row.NKariTotalShagaiKingakuSotogaki)
            SetNValue(txtKariKei32, htsB04Row.NKariTotalShagaiKingaku)

            SetNValue(txtKanrenshaShiharaiRishiSonkinFusannyu1, htsB04Row.NKanrenshaShiharaiRishiSonkinFusannyuSogaku)
            SetNValue(txtKanrenshaShiharaiRishiSonkinFusannyu3, htsB04Row.NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku)
            SetNValue(txtChokaRishiSonkinSannyu1, htsB04Row.NChokaRishiSonkinSannyuSogaku)
            SetNValue(txtChokaRishiSonkinSannyu3, htsB04Row.NChokaRishiSonkinSannyuShagaiKingaku)
            SetNValue(txtKariTotal21, htsB04Row.NKariTotal2Sogaku)
            SetNValue(txtKariTotal22, htsB04Row.NKariTotal2Ryuho)
            SetNValue(txtKariTotal231, htsB04Row.NKariTotal2ShagaiKingakuSotogaki)
            SetNValue(txtKariTotal232, htsB04Row.NKariTotal2ShagaiKingaku)
            SetNValue(txtKifuFusannyugaku1, htsB04Row.NSonkinFusannyuKifukinSogaku)
            SetNValue(txtKifuFusannyugaku3, htsB04Row.NSonkinFusannyuKifukinShagaiKingaku)
            SetNValue(txtKojoShotokuZei1, htsB04Row.NKojoShotokuZeiSogaku)
            SetNValue(txtKojoShotokuZei3, htsB04Row.NKojoShotokuZeiShagaiKingaku)
            SetNValue(txtGaikokuHojinZei1, htsB04Row.NKojoForeignHojinZeiSogaku)
            SetNValue(txtGaikokuHojinZei3, htsB04Row.NKojoForeignHojinZeiShagaiKingaku)
            SetNValue(txtForeignShotokuZeiSogaku1, htsB04Row.NForeignShotokuZeiSogaku)
            SetNValue(txtForeignShotokuZeiShagaiKingaku, htsB04Row.NForeignShotokuZeiShagaiKingaku)


            SetNValue(txtSonkinSannyuKumiaiSonshitsugakuSogaku, htsB04Row.NSonkinSannyuKumiaiSonshitsugakuSogaku)
            SetNValue(txtSonkinSannyuKumiaiSonshitsugakuRyuho, htsB04Row.NSonkinSannyuKumiaiSonshitsugakuRyuho)
            SetNValue(txtGokei1, htsB04Row.NTotalSogaku)
            SetNValue(txtGokei2, htsB04Row.NTotalRyuho)
            SetNValue(txtGokei31, htsB04Row.NTotalShagaiKingakuSotogaki)
            SetNValue(txtGokei32, htsB04Row.NTotalShagaiKingaku)
            SetNValue(txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, htsB04Row.NChukanKurimodoshiKampuSaigaiKessonEkikinSogaku)
            SetNValue(txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, htsB04Row.NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku)
            SetNValue(txtItenShisanJoto1, htsB04Row.NItenShisanJotoRiekiSogaku)
            SetNValue(txtItenShisanJoto3, htsB04Row.NItenShisanJotoRiekiShagaiKingaku)
            SetNValue(txtSashihikiKei1, htsB04Row.NSashihikiTotalSogaku)
            SetNValue(txtSashihikiKei2, htsB04Row.NSashihikiTotalRyuho)
            SetNValue(txtSashihikiKei3, htsB04Row.NSashihikiTotalShagaiKingakuSotogaki)
            SetNValue(txtSashihikiKei32, htsB04Row.NSashihikiTotalShagaiKingaku)
            SetNValue(txtKessonKinSonkinSannyugaku, htsB04Row.NKessonKinSonkinSannyugaku)
            SetNValue(txtKessonKinSonkinSannyugakuShagaiKingaku, htsB04Row.NKessonKinSonkinSannyugakuShagaiKingaku)

            ' The txtKKessonKinSashihikiTotalRyuho control name has a doubled K, but it is the box
            ' that receives NKessonKinSashihikiTotalRyuho.
            SetNValue(txtKessonKinSashihikiTotalSogaku, htsB04Row.NKessonKinSashihikiTotalSogaku)
            SetNValue(txtKKessonKinSashihikiTotalRyuho, htsB04Row.NKessonKinSashihikiTotalRyuho)
            SetNValue(txtKessonKinSashihikiTotalShagaiKingakuSotogaki, htsB04Row.NKessonKinSashihikiTotalShagaiKingakuSotogaki)
            SetNValue(txtKessonKinSashihikiTotalShagaiKingaku, htsB04Row.NKessonKinSashihikiTotalShagaiKingaku)


            SetNValue(txtTokiKojoGaku1, htsB04Row.NKessonKinTokiKojogakuSogaku)
            SetNValue(txtTokiKojoGaku3, htsB04Row.NKessonKinTokiKojogakuShagaiKingaku)
            SetNValue(txtSokei1, htsB04Row.NSokeiSogaku)
            SetNValue(txtSokei2, htsB04Row.NSokeiRyuho)
            SetNValue(txtSokei31, htsB04Row.NSokeiShagaiKingakuSotogaki)
            SetNValue(txtSokei32, htsB04Row.NSokeiShagaiKingaku)
            SetNValue(txtZanyoZaisan1, htsB04Row.NSonkinSannyuZanyoZaisanSogaku)
            SetNValue(txtZanyoZaisan2, htsB04Row.NSonkinSannyuZanyoZaisanRyuho)
            SetNValue(txtShotokuKessonGaku1, htsB04Row.NShotokuKingakuSogaku)
            SetNValue(txtShotokuKessonGaku2, htsB04Row.NShotokuKingakuRyuho)
            SetNValue(txtShotokuKessonGaku31, htsB04Row.NShotokuKingakuShagaiKingakuSotogaki)
            SetNValue(txtShotokuKessonGaku32, htsB04Row.NShotokuKingakuShagaiKingaku)

            ' Input or result states are applied only when isPageSelect is True; with False the
            ' values are refreshed but each box keeps its current state.
            If (isPageSelect) Then
                ' A null Kbn column counts as False, so the box shows as a result. The box shows
                ' as input only when the flag is present and True.
                If Not (htsB04Row.IsKojoShotokuZeiShagaiKingakuKbnNull()) AndAlso htsB04Row.KojoShotokuZeiShagaiKingakuKbn Then
                    SetResultTextState(txtKojoShotokuZei3, TextState.Input)
                Else
                    SetResultTextState(txtKojoShotokuZei3, TextState.Result)
                End If
                ' These two boxes take their IsOverWrite setting directly from the row's flags and
                ' do not go through SetResultTextState.
                txtGaikokuHojinZei3.IsOverWrite = htsB04Row.KojoForeignHojinZeiShagaiKingakuKbn
                txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite = htsB04Row.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn
                ' The same null-as-result rule is applied to txtSashihikiKei3, txtSashihikiKei32,
                ' txtShotokuKessonGaku31 and txtShotokuKessonGaku32, each tested against its own
                ' Kbn column.
                If Not (htsB04Row.IsSashihikiTotalShagaiKingakuSotogakiKbnNull()) AndAlso htsB04Row.SashihikiTotalShagaiKingakuSotogakiKbn Then
                    SetResultTextState(txtSashihikiKei3, TextState.Input)
                Else
                    SetResultTextState(txtSashihikiKei3, TextState.Result)
                End If
                If Not (htsB04Row.IsSashihikiTotalShagaiKingakuKbnNull()) AndAlso htsB04Row.SashihikiTotalShagaiKingakuKbn Then
                    SetResultTextState(txtSashihikiKei32, TextState.Input)
                Else
                    SetResultTextState(txtSashihikiKei32, TextState.Result)
                End If
                If Not (htsB04Row.IsShotokuKingakuShagaiKingakuSotogakiKbnNull()) AndAlso htsB04Row.ShotokuKingakuShagaiKingakuSotogakiKbn Then
                    SetResultTextState(txtShotokuKessonGaku31, TextState.Input)
                Else
                    SetResultTextState(txtShotokuKessonGaku31, TextState.Result)
                End If
                If Not (htsB04Row.IsShotokuKingakuShagaiKingakuiKbnNull()) AndAlso htsB04Row.ShotokuKingakuShagaiKingakuiKbn Then
                    SetResultTextState(txtShotokuKessonGaku32, TextState.Input)
                Else
                    SetResultTextState(txtShotokuKessonGaku32, TextState.Result)
                End If
            End If

            ' Clears only the local variable; the row stays in ShinkokushoInputData.HtsB04Data.
            htsB04Row = Nothing
        End If
    End Sub

End Class

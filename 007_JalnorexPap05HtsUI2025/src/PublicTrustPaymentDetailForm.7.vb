' Keeps one summary row and one detail table inside ShinkokushoInputData in step with the controls
' of frmHtsB14x02, and runs calculations through HtsB14x02CalcLogicGW. GetData copies the text
' boxes and option buttons into the summary row and rebuilds the detail table from the grid, while
' SetDataB14x02xMeisai writes the detail rows back into the grid. CalcBeppyoHtsB14x02 always
' reads, calculates and redisplays, in that order. It runs after certain fields are edited or have
' their override flag changed. F5 toggles the override flag of the focused field; it is enabled
' when one of those fields is entered and disabled when it is left.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

#Region " Methods - SetData "

    ''' <summary>
    ''' 一覧部の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB14x02xMeisai(ByVal isPageSelect As Boolean)

        ' 画面項目への反映
        dgdKifukinKoekiShintakuShisyutsukinMeisai.Redraw = False

        ' Grid painting is off until the rows are filled. The active cell is moved one column
        ' right only when its editor is not a NumberEditor, and the same move is repeated after
        ' painting is turned back on.
        If Not TypeOf dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
            dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Right)
        End If

        ' 明細部クリア
        If isPageSelect Then
            ' Only a page-select refresh clears the grid. It also grows MaxMRows to fit the data
            ' but never shrinks it; with 10 grid rows and 12 detail rows, MaxMRows becomes 12 and
            ' InitCell re-initialises the cells. Without page select, the grid keeps its row
            ' count, and the loop below writes over the existing rows.
            dgdKifukinKoekiShintakuShisyutsukinMeisai.Clear()
            If dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxMRows < ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Count Then
                dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxMRows = ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Count
                dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.InitCell()
            End If
        End If

        ' 値の設定
        If 0 < ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Count Then

            ' Detail row n of the table goes to grid row n, so the table order decides the grid
            ' order. An empty table writes nothing, and any grid rows it cleared stay empty.
            For mrow As Integer = 0 To ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Count - 1
                With ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai(mrow)
                    ' 明細区分
                    HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(mrow, MeisaiColIndex.MeisaiKbn, 0), .NMeisaiKbn)
                    ' 特定寄付金指定寄付日、試験研究準備金(分担方式)支出日
                    HtsCommon.SetNDateValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, .NShiteiKifuOrShishutsuDate, mrow, MeisaiColIndex.ShishutsuDateEra, MeisaiColIndex.ShishutsuDateEraYear, MeisaiColIndex.ShishutsuDateEraMonth, MeisaiColIndex.ShishutsuDateEraDay, 0)
                    ' 指定寄付先、受託者の名称
                    HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(mrow, MeisaiColIndex.ShiteiKifusakiOrJutakushaName, 0), .NShiteiKifusakiOrJutakushaName)
                    ' 措置法40条の4該当区分
                    HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(mrow, MeisaiColIndex.SohoGaitoKbn, 0), .NSohoGaitoKbn)
                    ' 指定寄付先、受託者の所在地
                    HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(mrow, MeisaiColIndex.ShiteiAddress, 0), .NShiteiAddress)
                    ' 特殊関係寄付金指定学校等法人名又は特定公益信託の名称
                    HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(mrow, MeisaiColIndex.ShiteiShitoOrShintakuName, 0), .NShiteiShitoOrShintakuName)
                    ' 寄付金額
                    HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(mrow, MeisaiColIndex.KifuGaku, 0), .NKifuGaku)
                End With
            Next mrow

        End If

        ' Called only after every row has been written, so it works against the grid as just
        ' filled.
        SetSohoGaitoEnable()

        ' 画面項目への反映
        dgdKifukinKoekiShintakuShisyutsukinMeisai.Redraw = True

        If Not TypeOf dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
            dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Right)
        End If

    End Sub

#End Region

#Region " Methods - Data "

    ''' <summary>
    ''' 値の取得
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' IsSettingData is set while values are being pushed into the controls; reading during
        ' that time would copy half-set control values back into the data.
        If IsSettingData Then Exit Sub

        ' The summary row is read before the detail rows; the two reads do not depend on each
        ' other.
        Call GetDataB14x02x()
        Call GetDataB14x02Meisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' 入力データの集計行
    ''' </summary>
    Private Sub GetDataB14x02x()

        ' The summary table is treated as holding a single row: row 0 is updated in place when
        ' present.
        Dim row As HtsB14x02Data.M_HtsB14x02Row

        If Not 0 = ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.Count Then
            row = ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.Item(0)
        Else
            ' A new row is stamped with the office and client IDs from UserContext. It is only
            ' attached to the table at the end of this method, after every field is filled.
            row = ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.NewM_HtsB14x02Row
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
        End If

        ' Each amount is paired with a Kbn flag taken from its editor's IsOverWrite, so the
        ' calculation can tell whether the value was typed over or should be recomputed.
        row.NOtherShotokuKariTotal = HtsCommon.GetNValue(txtOtherShotokuKariTotal)
        row.OtherShotokuKariTotalKbn = txtOtherShotokuKariTotal.IsOverWrite
        row.NOtherShishutsumaeShotokuPercentGakuBunshi = HtsCommon.GetNValue(txtOtherShishutsumaeShotokuPercentGakuBunshi)
        row.OtherShishutsumaeShotokuPercentGakuBunshiKbn = txtOtherShishutsumaeShotokuPercentGakuBunshi.IsOverWrite
        row.NOtherSonkinSannyuGaku = HtsCommon.GetNValue(txtOtherSonkinSannyuGaku)
        row.OtherSonkinSannyuGakuKbn = txtOtherSonkinSannyuGaku.IsOverWrite
        row.NOtherSonkinFusannyuGaku = HtsCommon.GetNValue(txtOtherSonkinFusannyuGaku)
        row.OtherSonkinFusannyuGakuKbn = txtOtherSonkinFusannyuGaku.IsOverWrite
        row.NKoekiRishiKuriireGaku = HtsCommon.GetNValue(txtKoekiRishiKuriireGaku)
        ' みなし寄付金額
        row.NKoekiMinashiKifuGaku = HtsCommon.GetNValue(txtKoekiMinashiKifuGaku)
        ' 「非該当」
        If optHiGaito.Checked Then
            ' optHiGaito stores False and optGaito stores True. If neither button is checked,
            ' KoekiNinteiTokuteiKbn keeps its previous value, or the new row's default.
            row.KoekiNinteiTokuteiKbn = False
            ' 「該当」
        ElseIf optGaito.Checked Then
            row.KoekiNinteiTokuteiKbn = True
        End If

        'その他の寄付金額
        row.NKoekiOtherKifuGaku = HtsCommon.GetNValue(txtKoekiOtherKifuGaku)

        row.NKoekiShotokuKariTotal = HtsCommon.GetNValue(txtKoekiShotokuKariTotal)
        row.KoekiShotokuKariTotalKbn = txtKoekiShotokuKariTotal.IsOverWrite
        row.NKoekiSpecialGendoGaku = HtsCommon.GetNValue(txtKoekiSpecialGendoGaku)
        row.NKoekiKokugaiKifuGaku = HtsCommon.GetNValue(txtKoekiKokugaiKifuGaku)
        row.NKoekiYushiGaku = HtsCommon.GetNValue(txtKoekiYushiGaku)

        row.NKoekiShishutsumaeShotokuPercentGaku = HtsCommon.GetNValue(txtKoekiShishutsumaeShotokuPercentGaku)
        row.KoekiShishutsumaeShotokuPercentGakuKbn = txtKoekiShishutsumaeShotokuPercentGaku.IsOverWrite
        ' Same pattern as above: Option20Button stores False and Option50Button stores True, and
        ' with neither checked the stored flag is left unchanged.
        If Option20Button.Checked Then
            row.NKoekiShishutsumaeShotokuPercentKbn = False
        ElseIf Option50Button.Checked Then
            row.NKoekiShishutsumaeShotokuPercentKbn = True
        End If

        row.NOtherOtherKifuGaku = HtsCommon.GetNValue(txtOtherOtherKifuGaku)
        row.NOtherRenketsuHojinKifuGaku = HtsCommon.GetNValue(txtOtherRenketsuHojinKifuGaku)
        row.NOtherKokugaiKifuGaku = HtsCommon.GetNValue(txtOtherKokugaiKifuGaku)

        ' The count is checked again so the row is added only when it was newly created; an
        ' existing row 0 has already been updated in place.
        If 0 = ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.Count Then
            ShinkokushoInputData.HtsB14x02Data.M_HtsB14x02.AddM_HtsB14x02Row(row)
        End If

        row = Nothing

    End Sub

    ''' <summary>
    ''' 入力データの明細行
    ''' </summary>
    Private Sub GetDataB14x02Meisai(ByVal isPageSelect As Boolean)

        ' This right move is unconditional, unlike the guarded moves in SetDataB14x02xMeisai.
        dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Right)

        Dim i As Integer
        Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow
        Dim m As Integer

        ' The detail table is fully rebuilt from the grid each time, so rows removed from the grid
        ' disappear from the data.
        ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Clear()
        m = 0
        For i = 0 To dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxMRows - 1

            ' With isPageSelect, blank grid rows are skipped. Without it, every grid row is
            ' copied, blanks included, so the table row count equals MaxMRows and row n lines up
            ' with grid row n again when the data is written back.
            If Not isPageSelect OrElse (Not IsBlankMRow(i)) Then

                ' 明細の追加
                row = ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                ' MeisaiID comes from counter m, not from grid index i, so IDs stay contiguous
                ' from 0. For example, if grid row 0 is blank and rows 1 and 2 are filled, page
                ' select gives IDs 0 and 1, while a full copy gives 0, 1 and 2.
                row.MeisaiID = m

                ' 明細区分
                If dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(i, MeisaiColIndex.MeisaiKbn, 0).Text.Length = 0 Then
                    ' An empty MeisaiKbn cell becomes "2" on page select and null otherwise, so a
                    ' blank cell only gets a default when rows are being kept for good.
                    If isPageSelect Then
                        row.MeisaiKbn = "2"
                    Else
                        row.SetMeisaiKbnNull()
                    End If
                Else
                    row.NMeisaiKbn = HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(i, MeisaiColIndex.MeisaiKbn, 0))
                End If

                ' 特定寄付金指定寄付日、試験研究準備金(分担方式)支出日
                row.NShiteiKifuOrShishutsuDate = HtsCommon.GetNDateValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, i, MeisaiColIndex.ShishutsuDateEra, MeisaiColIndex.ShishutsuDateEraYear, MeisaiColIndex.ShishutsuDateEraMonth, MeisaiColIndex.ShishutsuDateEraDay, 0)
                ' 指定寄付先、受託者の名称
                row.NShiteiKifusakiOrJutakushaName = HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(i, MeisaiColIndex.ShiteiKifusakiOrJutakushaName, 0))
                ' 措置法40条の4該当区分
                row.NSohoGaitoKbn = HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(i, MeisaiColIndex.SohoGaitoKbn, 0))
                ' 指定寄付先、受託者の所在地
                row.NShiteiAddress = HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(i, MeisaiColIndex.ShiteiAddress, 0))
                ' 特殊関係寄付金指定学校等法人名又は特定公益信託の名称
                row.NShiteiShitoOrShintakuName = HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(i, MeisaiColIndex.ShiteiShitoOrShintakuName, 0))
                ' 寄付金額
                row.NKifuGaku = HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New GrapeCity.Win.ElTabelle.MPosition(i, MeisaiColIndex.KifuGaku, 0))

                ShinkokushoInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)

                ' m counts only the rows actually added, which keeps the MeisaiID values gap-free.
                m = m + 1

            End If
        Next

        row = Nothing

    End Sub

    ''' <summary>
    ''' A row is blank only when all seven checks hold, and AndAlso stops at the first filled
    ''' column. An unchecked SohoGaitoKbn counts as empty, and so does an amount of zero, so a row
    ''' whose only entry is an amount of 0 is treated as blank and dropped on page select.
    ''' </summary>
    Private Function IsBlankMRow(ByVal mrow As Integer) As Boolean

        If (dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(mrow, MeisaiColIndex.MeisaiKbn, 0).Value Is Nothing) AndAlso _
                HtsCommon.GetNDateValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, mrow, MeisaiColIndex.ShishutsuDateEra, MeisaiColIndex.ShishutsuDateEraYear, MeisaiColIndex.ShishutsuDateEraMonth, MeisaiColIndex.ShishutsuDateEraDay, 0) Is DBNull.Value AndAlso _
                (dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(mrow, MeisaiColIndex.ShiteiKifusakiOrJutakushaName, 0).Value Is Nothing) AndAlso _
                (Not NullReplace.NBool(dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(mrow, MeisaiColIndex.SohoGaitoKbn, 0).Value)) AndAlso _
                (dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(mrow, MeisaiColIndex.ShiteiAddress, 0).Value Is Nothing) AndAlso _
                (dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(mrow, MeisaiColIndex.ShiteiShitoOrShintakuName, 0).Value Is Nothing) AndAlso _
                (NullReplace.NDec(dgdKifukinKoekiShintakuShisyutsukinMeisai.Item(mrow, MeisaiColIndex.KifuGaku, 0).Value) = 0) Then
            Return True
        End If

        Return False

    End Function

#End Region

#Region " Methods - Calc "

    ''' <summary>
    ''' コントロール計算
    ''' </summary>
    Private Sub CalcControlHtsB14x02()

        ' The DataSet created here is replaced by the CalcControl result on the next line. This
        ' method does not call GetData or SetData, so the caller must do both around it.
        Dim calcLogic As New HtsB14x02CalcLogicGW
        Dim retDataSet As DataSet = New DataSet
        ' The whole input is converted to a DataSet for the gateway, and SetCalcData merges the
        ' returned values back into ShinkokushoInputData.
        retDataSet = calcLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(retDataSet, ShinkokushoInputData)

        retDataSet.Dispose()
        retDataSet = Nothing
        calcLogic = Nothing

    End Sub

    ''' <summary>
    ''' 別表計算
    ''' </summary>
    Private Sub CalcBeppyoHtsB14x02()

        Dim calcLogic As New HtsB14x02CalcLogicGW
        Dim retDataSet As DataSet = New DataSet
        ' The current screen values are read first with isPageSelect False, so every grid row is
        ' sent and none are dropped or renumbered. After SetCalcData, SetData(False) shows the
        ' calculated values.
        GetData(False)
        retDataSet = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(retDataSet, ShinkokushoInputData)
        SetData(False)

        ' The result DataSet is disposed after its values have been merged into
        ' ShinkokushoInputData.
        retDataSet.Dispose()
        retDataSet = Nothing
        calcLogic = Nothing

    End Sub

#End Region

#Region " Methods - Function "

    ''' <summary>
    ''' ファンクション設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()
        ' This sets up the row-editing function keys F6 to F8 and Shift+F6 to Shift+F8, each with
        ' its label. Nothing is set if UclBaseFunction does not exist yet.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = "行追加"
            UclBaseFunction.F6Enabled = True
            UclBaseFunction.F7KeyText = "行挿入"
            UclBaseFunction.F7Enabled = True
            UclBaseFunction.F8KeyText = "行削除"
            UclBaseFunction.F8Enabled = True

            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True
            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True
            UclBaseFunction.SF8KeyText = "行複写"
            UclBaseFunction.SF8Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This mirrors EnabledFunction: it blanks the same six labels and disables their keys.
    ''' </summary>
    Private Sub DisabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False

            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False
            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False
            UclBaseFunction.SF8KeyText = ""
            UclBaseFunction.SF8Enabled = False
        End If
    End Sub

#End Region

#Region " Event - Screen "

    ''' <summary>
    ''' ［F5］キーイベント
    ''' </summary>
    Private Sub frmHtsB14x02_F5KeyDown() Handles Me.F5KeyDown

        ' When F5 is disabled, the handler exits. After that, isOkParent is always True, so each
        ' test below simply asks whether that field has focus.
        Dim isOkParent As Boolean
        If Not UclBaseFunction.F5Enabled Then
            Exit Sub
        Else
            isOkParent = True
        End If

        ' Only the first focused field in this order has its IsOverWrite toggled. Each toggle
        ' raises that field's OverWriteCheckedChanged handler, which may recalculate.
        If isOkParent = Me.txtOtherShotokuKariTotal.Focused Then
            txtOtherShotokuKariTotal.IsOverWrite = Not txtOtherShotokuKariTotal.IsOverWrite
            Return
        End If
        If isOkParent = Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Focused Then
            txtOtherShishutsumaeShotokuPercentGakuBunshi.IsOverWrite = Not txtOtherShishutsumaeShotokuPercentGakuBunshi.IsOverWrite
            Return
        End If
        If isOkParent = Me.txtOtherSonkinSannyuGaku.Focused Then
            txtOtherSonkinSannyuGaku.IsOverWrite = Not txtOtherSonkinSannyuGaku.IsOverWrite
            Return
        End If
        If isOkParent = Me.txtOtherSonkinFusannyuGaku.Focused Then
            txtOtherSonkinFusannyuGaku.IsOverWrite = Not txtOtherSonkinFusannyuGaku.IsOverWrite
            Return
        End If
        If isOkParent = Me.txtKoekiShotokuKariTotal.Focused Then
            txtKoekiShotokuKariTotal.IsOverWrite = Not txtKoekiShotokuKariTotal.IsOverWrite
            Return
        End If
        If isOkParent = Me.txtKoekiShishutsumaeShotokuPercentGaku.Focused Then
            txtKoekiShishutsumaeShotokuPercentGaku.IsOverWrite = Not txtKoekiShishutsumaeShotokuPercentGaku.IsOverWrite
            Return
        End If

    End Sub

#End Region

#Region " Event - Control "

    ''' <summary>
    ''' 別表8(1)の２
    ''' チェック時更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherShotokuKariTotal_OverWriteCheckedChanged() Handles txtOtherShotokuKariTotal.OverWriteCheckedChanged
        ' Any error from the recalculation is shown in a message box instead of being thrown out
        ' of the event.
        Try
            If IsSettingData Then Return

            ' Recalculation runs only when the override is switched off, so the field gets its
            ' calculated value back; switching it on keeps the typed value as it is.
            If Not txtOtherShotokuKariTotal.IsOverWrite Then
                Call CalcBeppyoHtsB14x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(1)の4
    ''' チェック時更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherShishutsumaeShotokuPercentGakuBunshi_OverWriteCheckedChanged() Handles txtOtherShishutsumaeShotokuPercentGakuBunshi.OverWriteCheckedChanged
        Try
            If IsSettingData Then Return

            If Not txtOtherShishutsumaeShotokuPercentGakuBunshi.IsOverWrite Then
                Call CalcBeppyoHtsB14x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(2)の13
    ''' チェック時更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherSonkinSannyuGaku_OverWriteCheckedChanged() Handles txtOtherSonkinSannyuGaku.OverWriteCheckedChanged
        Try
            If IsSettingData Then Return

            If Not txtOtherSonkinSannyuGaku.IsOverWrite Then
                Call CalcBeppyoHtsB14x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(2)の25
    ''' チェック時更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherSonkinFusannyuGaku_OverWriteCheckedChanged() Handles txtOtherSonkinFusannyuGaku.OverWriteCheckedChanged
        Try
            If IsSettingData Then Return

            If Not txtOtherSonkinFusannyuGaku.IsOverWrite Then
                Call CalcBeppyoHtsB14x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(十)の21
    ''' チェック時更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKoekiShotokuKariTotal_OverWriteCheckedChanged() Handles txtKoekiShotokuKariTotal.OverWriteCheckedChanged
        Try
            If IsSettingData Then Return

            If Not txtKoekiShotokuKariTotal.IsOverWrite Then
                Call CalcBeppyoHtsB14x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(10)の37
    ''' チェック時更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKoekiShishutsumaeShotokuPercentGaku_OverWriteCheckedChanged() Handles txtKoekiShishutsumaeShotokuPercentGaku.OverWriteCheckedChanged
        ' Unlike the other OverWriteCheckedChanged handlers, this one recalculates whenever the
        ' flag changes, in either direction.
        Try
            If IsSettingData Then Return

            Call CalcBeppyoHtsB14x02()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' ファンクション[F5]の使用可否を設定します。
    ''' </summary>
    Private Sub EnabledFunctionF5()
        ' These two helpers only set the F5 label and enabled state; the Enter and Leave handlers
        ' below decide when each is called.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ファンクション[F5]の使用可否を設定します。
    ''' </summary>
    Private Sub DisabledFunctionF5()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' コントロールEnterイベント、F5キーの使用可否を設定します。
    ''' </summary>
    Private Sub OverWriteControl_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtKoekiShishutsumaeShotokuPercentGaku.Enter, _
        txtKoekiShotokuKariTotal.Enter, _
        txtOtherShotokuKariTotal.Enter, _
        txtOtherSonkinSannyuGaku.Enter, _
        txtOtherSonkinFusannyuGaku.Enter

        ' F5 is offered only when the entered field has TabStop set. The cast expects each handled
        ' sender to be a JalnorexResultNumericEditor.
        Dim targetControl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)
        If targetControl.TabStop Then
            EnabledFunctionF5()
        End If

    End Sub

    ''' <summary>
    ''' 別表8(1)の4のEnterイベント、F5キーの使用可否を設定します。
    ''' </summary>
    Private Sub txtOtherShishutsumaeShotokuPercentGakuBunshi_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOtherShishutsumaeShotokuPercentGakuBunshi.Enter

        Dim targetControl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)

        ' For this field, F5 depends on UIUtil.GetResultTextState, and only the LargeNumeric and
        ' SmallNumeric states enable it.
        If UIUtil.GetResultTextState(targetControl) = UIUtil.TextState.LargeNumeric OrElse UIUtil.GetResultTextState(targetControl) = UIUtil.TextState.SmallNumeric Then
            EnabledFunctionF5()
        End If

    End Sub

    ''' <summary>
    ''' コントロールLeaveイベント、F5キーの使用可否を設定します。
    ''' </summary>
    Private Sub OverWriteControl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtKoekiShishutsumaeShotokuPercentGaku.Leave, _
        txtKoekiShotokuKariTotal.Leave, _
        txtOtherShotokuKariTotal.Leave, _
        txtOtherShishutsumaeShotokuPercentGakuBunshi.Leave, _
        txtOtherSonkinSannyuGaku.Leave, _
        txtOtherSonkinFusannyuGaku.Leave

        ' Leaving any of the six fields always disables F5, so the key cannot toggle a field that
        ' no longer has focus.
        DisabledFunctionF5()
    End Sub

    ''' <summary>
    ''' 別表8(1)の2のValidatedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherShotokuKariTotal_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherShotokuKariTotal.Validated
        Try
            ' Recalculation runs only if the text was changed. Modified is reset afterwards so a
            ' later Validated with no new edit does not recalculate again.
            If txtOtherShotokuKariTotal.Modified Then
                Call CalcBeppyoHtsB14x02()
                txtOtherShotokuKariTotal.Modified = False
            End If
        Catch ex As Exception
            ' Here the message text is built through HtsCommon.GetErrorMessage, while the
            ' OverWriteCheckedChanged handlers pass ex.Message directly.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(1)の4のValidatedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherShishutsumaeShotokuPercentGakuBunshi_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherShishutsumaeShotokuPercentGakuBunshi.Validated
        Try
            If txtOtherShishutsumaeShotokuPercentGakuBunshi.Modified Then
                Call CalcBeppyoHtsB14x02()
                txtOtherShishutsumaeShotokuPercentGakuBunshi.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 別表8(2)の13のValidatedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtOtherSonkinSannyuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSonkinSannyuGaku.Validated
        Try
            If txtOtherSonkinSannyuGaku.Modified Then
                Call CalcBeppyoHtsB14x02()
                txtOtherSonkinSannyuGaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class

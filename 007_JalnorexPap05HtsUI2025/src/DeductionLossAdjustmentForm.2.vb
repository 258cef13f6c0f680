' Provides the load, edit, recalculate and save cycle for one tax-return page that has two modes,
' chosen by a pair of radio buttons: one mode fills the "Kosei" text boxes and the other the
' "Saisei" text boxes, and a grid shows detail rows. On page entry the shared input data is fully
' recalculated and copied into the controls by SetData. Each edit or mode switch takes the same
' round trip: GetData copies the controls into the data rows, a calculation gateway recomputes
' them, and SetData writes the results back to the screen. The shared IsSettingData flag stays
' True while SetData fills controls, so the events that filling raises do not start another read
' or recalculation. On leaving the page, PageSave stores the input and runs the gateway's overall
' calculation.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase

#Region "イベント処理"

    ''' <summary>
    ''' One handler serves every editable amount box, so it cannot tell from the sender which box
    ''' changed and checks all of their Modified flags instead.
    ''' </summary>
    Private Sub txtInput_Validated(sender As Object, e As EventArgs) _
        Handles txtKoseiSaimuMenjoGaku.Validated, _
                txtKoseiShizaiTeikyoGaku.Validated, _
                txtKoseiShizaiTeikyoOtherGaku.Validated, _
                txtKoseiShisanHyokaEkiGaku.Validated, _
                txtKoseiShisanHyokaSonGaku.Validated, _
                txtKoseiKurikoshiKessonGaku.Validated, _
                txtSaiseiSaimuMenjoGaku.Validated, _
                txtSaiseiShizaiTeikyoGaku.Validated, _
                txtSaiseiShizaiTeikyoOtherGaku.Validated, _
                txtSaiseiShisanHyokaEkiGaku.Validated, _
                txtSaiseiShisanHyokaSonGaku.Validated, _
                txtSaiseiKurikoshiKessonGaku.Validated, _
                txtSaiseiShotokuSashihikiTotal.Validated

        If txtKoseiSaimuMenjoGaku.Modified OrElse
                txtKoseiShizaiTeikyoGaku.Modified OrElse
                txtKoseiShizaiTeikyoOtherGaku.Modified OrElse
                txtKoseiShisanHyokaEkiGaku.Modified OrElse
                txtKoseiShisanHyokaSonGaku.Modified OrElse
                txtKoseiKurikoshiKessonGaku.Modified OrElse
                txtSaiseiSaimuMenjoGaku.Modified OrElse
                txtSaiseiShizaiTeikyoGaku.Modified OrElse
                txtSaiseiShizaiTeikyoOtherGaku.Modified OrElse
                txtSaiseiShisanHyokaEkiGaku.Modified OrElse
                txtSaiseiShisanHyokaSonGaku.Modified OrElse
                txtSaiseiKurikoshiKessonGaku.Modified OrElse
                txtSaiseiShotokuSashihikiTotal.Modified Then

            '別表計算
            CalcBeppyoHtsB07x03()

            ' The flags are cleared only after the recalculation. The next Validated event on any
            ' box then recalculates only if some box has been edited again.
            txtKoseiSaimuMenjoGaku.Modified = False
            txtKoseiShizaiTeikyoGaku.Modified = False
            txtKoseiShizaiTeikyoOtherGaku.Modified = False
            txtKoseiShisanHyokaEkiGaku.Modified = False
            txtKoseiShisanHyokaSonGaku.Modified = False
            txtKoseiKurikoshiKessonGaku.Modified = False
            txtSaiseiSaimuMenjoGaku.Modified = False
            txtSaiseiShizaiTeikyoGaku.Modified = False
            txtSaiseiShizaiTeikyoOtherGaku.Modified = False
            txtSaiseiShisanHyokaEkiGaku.Modified = False
            txtSaiseiShisanHyokaSonGaku.Modified = False
            txtSaiseiKurikoshiKessonGaku.Modified = False
            txtSaiseiShotokuSashihikiTotal.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Switching mode recalculates the page and then passes both radio states to Obj_Control.
    ''' </summary>
    Private Sub rdo_CheckedChanged(sender As Object, e As EventArgs) _
        Handles rdo1Koseisonkin.CheckedChanged, rdo2Minjisaisei.CheckedChanged

        Try
            ' SetData sets the radios from the stored SelectKbn while IsSettingData is True.
            ' Returning here keeps that load from starting a recalculation of its own.
            If IsSettingData = True Then
                Return
            End If

            Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' When the selection moves, the radio that loses its check raises CheckedChanged too.
            ' Only the radio being checked continues, so one switch runs one calculation.
            If rdo.Checked Then

                If rdo1Koseisonkin.Checked OrElse rdo2Minjisaisei.Checked Then
                    '別表計算
                    CalcBeppyoRadioHtsB07x03()

                    Obj_Control(rdo1Koseisonkin.Checked, rdo2Minjisaisei.Checked)
                End If
            End If

        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so a failed calculation leaves the
            ' page open.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "プロパティ定義"

    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast passes Nothing through as Nothing but throws if HtsData holds a different
            ' type. The callers' IsNot Nothing checks rely on this.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "画面遷移"
    ''' <summary>
    ''' ページ選択後
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Runs the full calculation before anything is displayed, so the controls show up-to-date
        ' derived values rather than the values last stored.
        Try
            If ShinkokushoInputData IsNot Nothing AndAlso _
               ShinkokushoInputData.HtsB07x03Data IsNot Nothing Then

                '全計算
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                SetData() '設定データ読込

                ' Mode "1" is the default when no stored row set a mode, for example when the
                ' table is empty. IsSettingData is already False at this point, so setting Checked
                ' fires rdo_CheckedChanged. That handler recalculates, and its GetData writes
                ' SelectKbn "1" into the data.
                If Not (rdo1Koseisonkin.Checked OrElse rdo2Minjisaisei.Checked) Then
                    rdo2Minjisaisei.Checked = True
                End If

                Obj_Control(rdo1Koseisonkin.Checked, rdo2Minjisaisei.Checked)
            End If

            ' The F9 key is enabled even when there is no data to show. PageBeforeSelect disables
            ' it again when the page is left.
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ選択前
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            '印刷確認（チェックONの場合抜ける）
            If PageCheck() Then
                Return True
            End If

            'ページ保存
            PageSave()

            ' Otherwise the function ends without an explicit Return, so it yields False, the
            ' Boolean default, after saving.
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

#End Region

#Region "データセット"

    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag makes GetData and rdo_CheckedChanged return early while controls are being
        ' filled, because setting a radio's Checked property raises its event.
        IsSettingData = True

        'B07x03変数設定
        SetDataB07x03x()

        'B07x03明細データ設定
        SetDataB07x03Meisai()

        IsSettingData = False
    End Sub

    ''' <summary>
    ''' B07x03データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x03x()

        'データ設定
        If 0 < ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03.Count Then
            ' Only the first row is used. GetDataB07x03x writes to the same row, so the table
            ' holds at most one row for this page.
            With ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03(0)
                ' Only the active mode's boxes are filled. A SelectKbn other than "0" or "1"
                ' checks neither radio, and PageAfterSelect then falls back to mode "1".
                Select Case .SelectKbn
                    Case "0"
                        rdo1Koseisonkin.Checked = True
                        HtsCommon.SetNValue(txtKoseiSaimuMenjoGaku, .NKoseiSaimuMenjoGaku)
                        HtsCommon.SetNValue(txtKoseiShizaiTeikyoGaku, .NKoseiShizaiTeikyoGaku)
                        HtsCommon.SetNValue(txtKoseiShizaiTeikyoOtherGaku, .NKoseiShizaiTeikyoOtherGaku)
                        HtsCommon.SetNValue(txtKoseiShisanHyokaEkiGaku, .NKoseiShisanHyokaEkiGaku)
                        HtsCommon.SetNValue(txtKoseiShisanHyokaSonGaku, .NKoseiShisanHyokaSonGaku)
                        HtsCommon.SetNValue(txtKoseiJunHyokaEkiGaku, .NKoseiJunHyokaEkiGaku)
                        HtsCommon.SetNValue(txtKoseiRiekiTotal, .NKoseiRiekiTotal)
                        HtsCommon.SetNValue(txtKoseiKurikoshiKessonGaku, .NKoseiKurikoshiKessonGaku)
                        HtsCommon.SetNValue(txtKoseiKessonGaku, .NKoseiKessonGaku)
                        HtsCommon.SetNValue(txtKoseiSashihikiKessonGaku, .NKoseiSashihikiKessonGaku)
                        HtsCommon.SetNValue(txtKoseiTokiKojoGaku, .NKoseiTokiKojoGaku)
                        HtsCommon.SetNValue(txtKoseiKessonJogaiGaku, .NKoseiKessonJogaiGaku)
                    Case "1"
                        rdo2Minjisaisei.Checked = True
                        HtsCommon.SetNValue(txtSaiseiSaimuMenjoGaku, .NSaiseiSaimuMenjoGaku)
                        HtsCommon.SetNValue(txtSaiseiShizaiTeikyoGaku, .NSaiseiShizaiTeikyoGaku)
                        HtsCommon.SetNValue(txtSaiseiShizaiTeikyoOtherGaku, .NSaiseiShizaiTeikyoOtherGaku)
                        HtsCommon.SetNValue(txtSaiseiShisanHyokaEkiGaku, .NSaiseiShisanHyokaEkiGaku)
                        HtsCommon.SetNValue(txtSaiseiShisanHyokaSonGaku, .NSaiseiShisanHyokaSonGaku)
                        HtsCommon.SetNValue(txtSaiseiRiekiTotal, .NSaiseiRiekiTotal)
                        HtsCommon.SetNValue(txtSaiseiKurikoshiKessonGaku, .NSaiseiKurikoshiKessonGaku)
                        HtsCommon.SetNValue(txtSaiseiKessonGaku, .NSaiseiKessonGaku)
                        HtsCommon.SetNValue(txtSaiseiSashihikiKessonGaku, .NSaiseiSashihikiKessonGaku)
                        HtsCommon.SetNValue(txtSaiseiShotokuSashihikiTotal, .NSaiseiShotokuSashihikiTotal)
                        ' Restores the override state of the editable total, so an amount the user
                        ' typed over the calculated value is shown as overridden again.
                        txtSaiseiShotokuSashihikiTotal.IsOverWrite = .SaiseiShotokuSashihikiTotalKbn
                        HtsCommon.SetNValue(txtSaiseiTokiKojoGaku, .NSaiseiTokiKojoGaku)
                        HtsCommon.SetNValue(txtSaiseiKessonJogaiGaku, .NSaiseiKessonJogaiGaku)
                End Select
                ' The three totals are filled whatever the mode is.
                HtsCommon.SetNValue(txtChoseimaeKojoMisaiKessonGakuTotal, .NChoseimaeKojoMisaiKessonGakuTotal)
                HtsCommon.SetNValue(txtKessonJogaiGakuTotal, .NKessonJogaiGakuTotal)
                HtsCommon.SetNValue(txtSashihikiKojoMisaiKessonGakuTotal, .NSashihikiKojoMisaiKessonGakuTotal)
            End With
        End If

    End Sub

    ''' <summary>
    ''' B07x03明細データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x03Meisai()

        'セルのEnabledがTrueの時だけ
        If shtKojoMisaiKessonChosei.Enabled Then
            ' Each detail record takes two grid rows: its start date goes in the first row and its
            ' end date in the second. The amounts sit in columns 7 to 9 of the first row. For
            ' example, the third record (index 2) uses rows 4 and 5.
            Dim row As Integer = 0
            Dim dateUtil As New DateUtil

            ' Drawing is turned off so the grid is not repainted once for every cell written.
            shtKojoMisaiKessonChosei.Redraw = False '再描画なし
            For Each meisai In ShinkokushoInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai
                HtsCommon.SetNDateValue(shtKojoMisaiKessonChosei, meisai.NJigyoNendoDateFrom, row, 0, 1, 3, 5)
                HtsCommon.SetNDateValue(shtKojoMisaiKessonChosei, meisai.NJigyoNendoDateTo, row + 1, 0, 1, 3, 5)

                HtsCommon.SetNValue(shtKojoMisaiKessonChosei, New Position(7, row), meisai.NChoseimaeKojoMisaiKessonGaku)
                HtsCommon.SetNValue(shtKojoMisaiKessonChosei, New Position(8, row), meisai.NKessonJogaiGaku)
                HtsCommon.SetNValue(shtKojoMisaiKessonChosei, New Position(9, row), meisai.NSashihikiKojoMisaiKessonGaku)

                row += 2
            Next
            shtKojoMisaiKessonChosei.Redraw = True  '再描画あり

        End If
    End Sub

#End Region

#Region "データ登録"

    Protected Overrides Function PageSave() As Boolean
        Try
            If ShinkokushoInputData IsNot Nothing Then

                'データ取得
                GetData()

                '全体計算用コントロール計算
                CalcControlHtsB07x03()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        If IsSettingData = True Then
            Return
        End If

        'B07x03
        GetDataB07x03x()

        'B07x03明細
        GetDataB07x03Meisai()
    End Sub

    ''' <summary>
    ''' B07x03データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB07x03x()
        ' When the table is empty, a new row is built with the office and client IDs, filled, and
        ' only then added. The second Count check is therefore still 0 and adds it exactly once.
        Dim B07x03Row As HtsB07x03Data.M_HtsB07x03Row

        'データがゼロの場合
        If 0 = ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03.Count Then
            B07x03Row = ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03.NewM_HtsB07x03Row
            B07x03Row.JimushoID = UserContext.JimushoID
            B07x03Row.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            B07x03Row = ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03(0)
        End If

        'データ取得
        With B07x03Row
            ' Select Case True takes the first radio that is checked. If neither is checked,
            ' SelectKbn keeps its earlier value.
            Select Case True
                Case rdo1Koseisonkin.Checked
                    .SelectKbn = "0"
                Case rdo2Minjisaisei.Checked
                    .SelectKbn = "1"
            End Select
            ' Only user-entered amounts are read back. Derived fields such as the totals and loss
            ' amounts are left for the calculation gateway to set.
            .NKoseiSaimuMenjoGaku = HtsCommon.GetNValue(txtKoseiSaimuMenjoGaku)
            .NKoseiShizaiTeikyoGaku = HtsCommon.GetNValue(txtKoseiShizaiTeikyoGaku)
            .NKoseiShizaiTeikyoOtherGaku = HtsCommon.GetNValue(txtKoseiShizaiTeikyoOtherGaku)
            .NKoseiShisanHyokaEkiGaku = HtsCommon.GetNValue(txtKoseiShisanHyokaEkiGaku)
            .NKoseiShisanHyokaSonGaku = HtsCommon.GetNValue(txtKoseiShisanHyokaSonGaku)
            .NKoseiKurikoshiKessonGaku = HtsCommon.GetNValue(txtKoseiKurikoshiKessonGaku)
            .NSaiseiSaimuMenjoGaku = HtsCommon.GetNValue(txtSaiseiSaimuMenjoGaku)
            .NSaiseiShizaiTeikyoGaku = HtsCommon.GetNValue(txtSaiseiShizaiTeikyoGaku)
            .NSaiseiShizaiTeikyoOtherGaku = HtsCommon.GetNValue(txtSaiseiShizaiTeikyoOtherGaku)
            .NSaiseiShisanHyokaEkiGaku = HtsCommon.GetNValue(txtSaiseiShisanHyokaEkiGaku)
            .NSaiseiShisanHyokaSonGaku = HtsCommon.GetNValue(txtSaiseiShisanHyokaSonGaku)
            .NSaiseiKurikoshiKessonGaku = HtsCommon.GetNValue(txtSaiseiKurikoshiKessonGaku)
            .NSaiseiShotokuSashihikiTotal = HtsCommon.GetNValue(txtSaiseiShotokuSashihikiTotal)
            ' Saves the override state of the editable total together with its value, so the
            ' calculation can tell a typed amount from a computed one.
            .NSaiseiShotokuSashihikiTotalKbn = txtSaiseiShotokuSashihikiTotal.IsOverWrite
        End With

        'データがゼロの場合
        If 0 = ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03.Count Then
            ShinkokushoInputData.HtsB07x03Data.M_HtsB07x03.AddM_HtsB07x03Row(B07x03Row)
        End If
    End Sub

    ''' <summary>
    ''' B07x03明細データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB07x03Meisai()
        ' Leaving the current cell first commits any edit still in progress in the grid, so the
        ' value being typed is included in what is read.
        shtKojoMisaiKessonChosei.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)

        Dim row As Integer = 0

        ' The loop steps through the grid with the same two-rows-per-record layout as
        ' SetDataB07x03Meisai. Only column 7 is an input here: the dates and columns 8 and 9 are
        ' not written back.
        For Each meisai In ShinkokushoInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai
            '日付はここではセットしない
            meisai.NChoseimaeKojoMisaiKessonGaku = HtsCommon.GetNValue(shtKojoMisaiKessonChosei, New Position(7, row))
            row += 2
        Next
    End Sub

#End Region

#Region "その他処理"
    ''' <summary>
    ''' 全体計算用コントロール計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB07x03()
        'インスタンス生成
        Dim B07x03LogicGW As New HtsB07x03CalcLogicGW
        ' The page data is turned into a DataSet for the gateway, and the DataSet the gateway
        ' returns is merged back with SetCalcData. The controls are not refreshed afterwards,
        ' because this runs as the page is being left.
        Dim ds As New DataSet

        '電卓コントロール計算呼出
        ds = B07x03LogicGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算データ設定
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        ds.Dispose()
        ds = Nothing
        B07x03LogicGW = Nothing

    End Sub


    ''' <summary>
    ''' 別表計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB07x03()
        'インスタンス生成
        Dim B07x03LogicGW As New HtsB07x03CalcLogicGW
        ' The order matters: GetData must come first so the gateway sees the latest entries, and
        ' SetData must come last so the screen shows the recalculated values.
        Dim ds As New DataSet

        'データ取得
        GetData()

        '別表計算呼出
        ds = B07x03LogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算データ設定
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        'データ設定
        SetData()

        ' The DataSet returned by the gateway is disposed once its values have been copied into
        ' ShinkokushoInputData.
        ds.Dispose()
        ds = Nothing
        B07x03LogicGW = Nothing
    End Sub

    ''' <summary>
    ''' 別表計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoRadioHtsB07x03()
        'インスタンス生成
        Dim B07x03LogicGW As New HtsB07x03CalcLogicGW
        ' Does the same round trip as CalcBeppyoHtsB07x03: read the controls, recalculate, merge
        ' the result, then reload the controls. It is called when the mode radio changes.
        Dim ds As New DataSet

        'データ取得
        GetData()

        '別表計算呼出
        ds = B07x03LogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算データ設定
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        'データ設定
        SetData()

        ' The returned DataSet is no longer needed after SetCalcData and SetData have run.
        ds.Dispose()
        ds = Nothing
        B07x03LogicGW = Nothing
    End Sub
#End Region


End Class

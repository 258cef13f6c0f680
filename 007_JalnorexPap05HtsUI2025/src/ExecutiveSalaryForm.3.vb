' Holds the page that edits the salary totals sheet for employees who also serve as directors: one
' totals row, plus a grid of per-office detail rows, stored separately for each JigyoYoshikiKbn
' value. The value comes from the combo index held in nowJigyoYoshikiKbn.editRow, which every
' Select filters on and every new row is stamped with. Entering the page recalculates the return
' and fills the controls through SetData. Leaving it runs PageCheck, and then PageSave copies the
' screen back through GetData and recalculates. IsSettingData stops GetData from reading the
' controls while SetData is still filling them.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI

'****************************************************************************************************
'*　プログラムID　：ExecutiveSalaryForm
'*　機能概要　　　：大会社における使用人兼務役員給与計算表(総括表)
'****************************************************************************************************
Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    ''' <summary>
    ''' 申告書データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws if HtsData holds another type, and yields Nothing when HtsData is
            ' Nothing, which the callers test for.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "イベント処理"

    ''' <summary>ページロード</summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>ページロード時に行います</remarks>
    Private Sub frmHtsC06x05x03_Load( _
                ByVal sender As Object, _
                ByVal e As EventArgs _
            ) Handles MyBase.Load

        ' Enter does not move focus, and Tab steps from cell to cell inside the grid instead of
        ' leaving it. InitCell runs after these settings so the cells take them up.
        dgdYakuinShiyoninKyuyo.Controller.IsFocusMoveOnEnter = False
        dgdYakuinShiyoninKyuyo.Controller.IsCellMoveOnTab = True
        dgdYakuinShiyoninKyuyo.Controller.IsMoveOnTab = False
        dgdYakuinShiyoninKyuyo.Controller.InitCell()

        ' Writes the unit labels into the first multi-row, in sub-row 0 of the count and amount
        ' columns; the values themselves go in sub-row 1.
        dgdYakuinShiyoninKyuyo(0, 2, 0).Text = "人"
        dgdYakuinShiyoninKyuyo(0, 3, 0).Text = "円"

        ' editRow stays -1 until SetCboJigyoYoshikiKbn copies the combo index into it at its end.
        nowJigyoYoshikiKbn.editRow = -1
        SetCboJigyoYoshikiKbn()

    End Sub

#End Region

#Region "ファンクション処理"

    ''' <summary>
    ''' ページ移動後の初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The full recalculation and the screen refresh run only when the totals table already
            ' has a row; with an empty table, the controls are left as they are.
            If (Not Me.ShinkokushoInputData Is Nothing) AndAlso _
                (Not Me.ShinkokushoInputData.HtsC06x05x03Data Is Nothing) AndAlso _
                    Me.ShinkokushoInputData.HtsC06x05x03Data.M_HtsC06x05x03.Count > 0 Then

                CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)
                SetData(True)

            End If

            ' The active cell and the scroll return to the grid's top-left unless the basic info
            ' type is "1" without DenkiKyokyuGyoKbn; in that case the grid keeps its position.
            If Not Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") OrElse _
                       Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then

                dgdYakuinShiyoninKyuyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                dgdYakuinShiyoninKyuyo.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
            End If
            pnlBase.AutoScrollPosition = New Point(0, 0)

            Call SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ移動前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' A True from PageCheck is returned at once and nothing is saved. Otherwise the page
            ' is saved, F9 is disabled, and the function falls through to VB's default return of
            ' False.
            If PageCheck() Then
                Return True
            End If
            PageSave()
            Call SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 明細を保存する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        Try
            If Not Me.ShinkokushoInputData Is Nothing Then
                ' Passing True means only grid rows with a name in column 0 are kept. The page's
                ' own recalculation runs after the screen values are in the data.
                GetData(True)
                CalcControlHtsC06x05x03()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 申告書－エクセルデータをレイアウトにセットする
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        ' While this flag is set, GetData returns at once, so values that are only partly loaded
        ' are never written back.
        Me.IsSettingData = True

        Try
            SetDataHtsC06x05x03()
            SetDataHtsC06x05x03Meisai(isPageSelect)
        Finally
            ' Runs in Finally so that, even if filling throws, the grid repaints and the flag
            ' clears; otherwise later saves would be skipped.
            dgdYakuinShiyoninKyuyo.Redraw = True
            Me.IsSettingData = False
        End Try

    End Sub

    ''' <summary>
    ''' 申告書－エクセルデータをレイアウトにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataHtsC06x05x03()

        Dim drArr() As DataRow = Me.ShinkokushoInputData.HtsC06x05x03Data.M_HtsC06x05x03.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")
        ' The totals row is picked by its JigyoYoshikiKbn column, which matches the combo index as text.
        ' A form type with no row yet shows an empty row (not added to the table), so the fields do not
        ' keep the other type's values, which GetData would then save under this type.
        Dim HtsC06x05x03Row As HtsC06x05x03Data.M_HtsC06x05x03Row = If(drArr.Length > 0, DirectCast(drArr(0), HtsC06x05x03Data.M_HtsC06x05x03Row), Me.ShinkokushoInputData.HtsC06x05x03Data.M_HtsC06x05x03.NewM_HtsC06x05x03Row)

        SetNValue(Me.txtKyuyoSubShokei, HtsC06x05x03Row.NKyuyoSubShokei)
        SetNValue(Me.txtKyuyoKagenzanGaku, HtsC06x05x03Row.NKyuyoKagenzanGaku)
        SetNValue(Me.txtKyuyoSubTotal, HtsC06x05x03Row.NKyuyoSubTotal)
        SetNValue(Me.txtBiko, HtsC06x05x03Row.NBiko)
        SetNValue(Me.txtTaishokuKyosaiGaku, HtsC06x05x03Row.NTaishokuKyosaiGaku)
        SetNValue(Me.txtKakuteiKyufuKigyoNenkinGaku, HtsC06x05x03Row.NKakuteiKyufuKigyoNenkinGaku)
        SetNValue(Me.txtKigyoNenkinGaku, HtsC06x05x03Row.NKigyoNenkinGaku)
        SetNValue(Me.txtKojinNenkinGaku, HtsC06x05x03Row.NKojinNenkinGaku)
        SetNValue(Me.txtKinroKyufuShintakuGaku, HtsC06x05x03Row.NKinroKyufuShintakuGaku)
        SetNValue(Me.txtKinroKikinShintakuGaku, HtsC06x05x03Row.NKinroKikinShintakuGaku)
        SetNValue(Me.txtKoseiKikinFutanGaku, HtsC06x05x03Row.NKoseiKikinFutanGaku)
        SetNValue(Me.txtKoseiKikinSogaku, HtsC06x05x03Row.NKoseiKikinSogaku)
        SetNValue(Me.txtKoseiKikinDaikoGaku, HtsC06x05x03Row.NKoseiKikinDaikoGaku)
        SetNValue(Me.txtTekikakuTaishokuNennkinGaku, HtsC06x05x03Row.NTekikakuTaishokuNennkinGaku)
        SetNValue(Me.txtKakekinTotal, HtsC06x05x03Row.NKakekinTotal)
        SetNValue(Me.txtKoseiKikinHaraiGaku, HtsC06x05x03Row.NKoseiKikinHaraiGaku)
        SetNValue(Me.txtKakuteiKyufuKigyoNenkinHaraiGaku, HtsC06x05x03Row.NKakuteiKyufuKigyoNenkinHaraiGaku)
        SetNValue(Me.txtTekikakuNenkinHaraiGaku, HtsC06x05x03Row.NTekikakuNenkinHaraiGaku)
        SetNValue(Me.txtTokuteiTaishokuKyosaiHaraiGaku, HtsC06x05x03Row.NTokuteiTaishokuKyosaiHaraiGaku)
        SetNValue(Me.txtTekikakuNenkinRyuhoIkanGaku, HtsC06x05x03Row.NTekikakuNenkinRyuhoIkanGaku)
        SetNValue(Me.txtKigyoNenkinKobetsuHaraiGaku, HtsC06x05x03Row.NKigyoNenkinKobetsuHaraiGaku)
        SetNValue(Me.txtKigyoNenkinKakoSaimuHaraiGaku, HtsC06x05x03Row.NKigyoNenkinKakoSaimuHaraiGaku)
        SetNValue(Me.txtHaraiTotal, HtsC06x05x03Row.NHaraiTotal)
        SetNValue(Me.txtSashihikiTotal, HtsC06x05x03Row.NSashihikiTotal)
        SetNValue(Me.txtRodoHakenmotoShiharaiTotal, HtsC06x05x03Row.NRodoHakenmotoShiharaiTotal)
        SetNValue(Me.txtRodoHakenmotoShiharaiPercentGaku, HtsC06x05x03Row.NRodoHakenmotoShiharaiPercentGaku)
        SetNValue(Me.txtRodoshaShiharaiTotal, HtsC06x05x03Row.NRodoshaShiharaiTotal)
        SetNValue(Me.txtRodoHakensakiShiharaiTotal, HtsC06x05x03Row.NRodoHakensakiShiharaiTotal)
        SetNValue(Me.txtRodoHakensakiShiharaiPercentGaku, HtsC06x05x03Row.NRodoHakensakiShiharaiPercentGaku)
        SetNValue(Me.txtHoshuKyuyoTotal, HtsC06x05x03Row.NHoshuKyuyoTotal)

    End Sub

    ''' <summary>
    ''' 申告書－エクセルデータ明細行をレイアウトにセットする
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub SetDataHtsC06x05x03Meisai(ByVal isPageSelect As Boolean)
        ' Repainting is suspended while many cells are written.
        dgdYakuinShiyoninKyuyo.Redraw = False

        If (isPageSelect OrElse Me.isCboSelectedIndexChanged) Then
            ' The grid is emptied only on page entry or a combo change; in other cases the rows
            ' already on screen remain under the values written below.
            dgdYakuinShiyoninKyuyo.Clear()
        End If
        ' The unit labels are written again right after any Clear so that they always show.
        dgdYakuinShiyoninKyuyo(0, 2, 0).Text = "人"
        dgdYakuinShiyoninKyuyo(0, 3, 0).Text = "円"

        Dim intRowCount As Integer = (Me.ShinkokushoInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai).Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID").Length
        ' The grid never has fewer rows than dgdMaxRows. For example, with dgdMaxRows of 10, three
        ' stored rows give 10 grid rows, while fourteen give 14.
        intRowCount = Math.Max(dgdMaxRows, intRowCount)
        ' Cells are set up again only when the row count changes, which avoids repeating InitCell
        ' when nothing changed.
        If dgdYakuinShiyoninKyuyo.MaxMRows <> intRowCount Then
            dgdYakuinShiyoninKyuyo.MaxMRows = intRowCount
            dgdYakuinShiyoninKyuyo.Controller.InitCell()
        End If

        Dim mrow As Integer = 0
        ' Rows are sorted by MeisaiID and written to grid rows 0, 1, 2 and on, so gaps in the
        ' stored IDs do not show as empty grid rows.
        Dim drArr() As DataRow = (Me.ShinkokushoInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai).Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID")
        For Each Row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow In drArr

            With Row
                SetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(mrow, 0, 0), .NJigyoshoName)
                SetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(mrow, 1, 0), .NAddress)
                ' The count and the amount use sub-row 1, matching where GetDataHtsC06x05x03Meisai
                ' reads them back.
                SetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(mrow, 2, 1), .NKimatsuJugyosha)
                SetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(mrow, 3, 1), .NKyuyoGaku)
                SetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(mrow, 4, 0), .NBiko)
            End With
            mrow += 1
        Next

        dgdYakuinShiyoninKyuyo.Redraw = True
    End Sub

    ''' <summary>
    ''' レイアウト－行列データをエクセルにセットする
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' This guard works with SetData's flag, so control events raised during loading cannot
        ' copy the screen into the data.
        If Me.IsSettingData Then
            Exit Sub
        End If

        GetDataHtsC06x05x03()
        GetDataHtsC06x05x03Meisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' レイアウト－データをエクセルにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataHtsC06x05x03()
        Dim HtsC06x05x03Row As HtsC06x05x03Data.M_HtsC06x05x03Row
        ' When no row has this JigyoYoshikiKbn, a new row is built, but it is added only after
        ' its fields are filled.
        Dim drArr() As DataRow = Me.ShinkokushoInputData.HtsC06x05x03Data.M_HtsC06x05x03.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")
        If 0 = drArr.Length Then
            HtsC06x05x03Row = Me.ShinkokushoInputData.HtsC06x05x03Data.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            HtsC06x05x03Row.JimushoID = UserContext.JimushoID
            HtsC06x05x03Row.NaibuID = UserContext.Komonsaki.NaibuID
            HtsC06x05x03Row.JigyoYoshikiKbn = nowJigyoYoshikiKbn.editRow.ToString
        Else
            HtsC06x05x03Row = DirectCast(drArr(0), HtsC06x05x03Data.M_HtsC06x05x03Row)
        End If

        ' Only the input boxes are read back. The subtotal and total boxes filled by
        ' SetDataHtsC06x05x03, such as txtKyuyoSubShokei and txtHaraiTotal, are not copied into
        ' the row here.
        HtsC06x05x03Row.NKyuyoKagenzanGaku = GetNValue(Me.txtKyuyoKagenzanGaku)
        HtsC06x05x03Row.NBiko = GetNValue(Me.txtBiko)
        HtsC06x05x03Row.NTaishokuKyosaiGaku = GetNValue(Me.txtTaishokuKyosaiGaku)
        HtsC06x05x03Row.NKakuteiKyufuKigyoNenkinGaku = GetNValue(Me.txtKakuteiKyufuKigyoNenkinGaku)
        HtsC06x05x03Row.NKigyoNenkinGaku = GetNValue(Me.txtKigyoNenkinGaku)
        HtsC06x05x03Row.NKojinNenkinGaku = GetNValue(Me.txtKojinNenkinGaku)
        HtsC06x05x03Row.NKinroKyufuShintakuGaku = GetNValue(Me.txtKinroKyufuShintakuGaku)
        HtsC06x05x03Row.NKinroKikinShintakuGaku = GetNValue(Me.txtKinroKikinShintakuGaku)
        HtsC06x05x03Row.NKoseiKikinSogaku = GetNValue(Me.txtKoseiKikinSogaku)
        HtsC06x05x03Row.NKoseiKikinDaikoGaku = GetNValue(Me.txtKoseiKikinDaikoGaku)
        HtsC06x05x03Row.NTekikakuTaishokuNennkinGaku = GetNValue(Me.txtTekikakuTaishokuNennkinGaku)
        HtsC06x05x03Row.NKoseiKikinHaraiGaku = GetNValue(Me.txtKoseiKikinHaraiGaku)
        HtsC06x05x03Row.NKakuteiKyufuKigyoNenkinHaraiGaku = GetNValue(Me.txtKakuteiKyufuKigyoNenkinHaraiGaku)
        HtsC06x05x03Row.NTekikakuNenkinHaraiGaku = GetNValue(Me.txtTekikakuNenkinHaraiGaku)
        HtsC06x05x03Row.NTokuteiTaishokuKyosaiHaraiGaku = GetNValue(Me.txtTokuteiTaishokuKyosaiHaraiGaku)
        HtsC06x05x03Row.NTekikakuNenkinRyuhoIkanGaku = GetNValue(Me.txtTekikakuNenkinRyuhoIkanGaku)
        HtsC06x05x03Row.NKigyoNenkinKobetsuHaraiGaku = GetNValue(Me.txtKigyoNenkinKobetsuHaraiGaku)
        HtsC06x05x03Row.NKigyoNenkinKakoSaimuHaraiGaku = GetNValue(Me.txtKigyoNenkinKakoSaimuHaraiGaku)

        If 0 = drArr.Length Then
            Me.ShinkokushoInputData.HtsC06x05x03Data.M_HtsC06x05x03.AddM_HtsC06x05x03Row(HtsC06x05x03Row)
        End If

    End Sub

    ''' <summary>
    ''' レイアウト－行列データをエクセルにセットする
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub GetDataHtsC06x05x03Meisai(ByVal isPageSelect As Boolean)
        Dim HtsC06x05x03MeisaiRow As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow = Nothing
        ' Commits any name-candidate input pending in the current cell, so the last typed value is
        ' the one read below.
        dgdYakuinShiyoninKyuyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ComplementCurrent) '名称候補表示をLeaveする
        Dim intMeisaiId As Integer

        '削除された明細行を消す
        For Each Row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow In Me.ShinkokushoInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")
            ' Every detail row of the current type is removed before the rebuild. Select returns
            ' an array, so removing rows inside this loop does not disturb the iteration.
            Me.ShinkokushoInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.RemoveM_HtsC06x05x03MeisaiRow(Row)
        Next

        ' MeisaiID is renumbered from 0 in grid order on every save.
        intMeisaiId = 0
        '制御データからデータをセットする
        For ctlRow As Integer = 0 To dgdYakuinShiyoninKyuyo.MaxMRows - 1

            ' On page entry or a combo change, only rows with non-blank column 0 text (after Trim)
            ' are saved. At other times every grid row is saved, blank ones included.
            If Trim(dgdYakuinShiyoninKyuyo(ctlRow, 0, 0).Text) <> "" OrElse (Not isPageSelect AndAlso Not Me.isCboSelectedIndexChanged) Then

                ' For example, on a page save of a 10-row grid where only rows 0 and 2 have names,
                ' two rows are saved with MeisaiID 0 and 1. A save outside those cases stores all
                ' 10 rows as IDs 0 to 9.
                If (Not isPageSelect AndAlso Not Me.isCboSelectedIndexChanged) OrElse Not Me.IsBlankMRow(ctlRow) Then

                    HtsC06x05x03MeisaiRow = Me.ShinkokushoInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow

                    HtsC06x05x03MeisaiRow.JimushoID = UserContext.JimushoID
                    HtsC06x05x03MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                    HtsC06x05x03MeisaiRow.JigyoYoshikiKbn = nowJigyoYoshikiKbn.editRow.ToString
                    ' The new row carries the same office, client and type keys as the totals row,
                    ' so the Select filters on JigyoYoshikiKbn can find it again.
                    HtsC06x05x03MeisaiRow.MeisaiID = intMeisaiId

                    With HtsC06x05x03MeisaiRow
                        .NJigyoshoName = GetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(ctlRow, 0, 0))
                        .NAddress = GetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(ctlRow, 1, 0))
                        .NKimatsuJugyosha = GetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(ctlRow, 2, 1))
                        .NKyuyoGaku = GetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(ctlRow, 3, 1))
                        .NBiko = GetNValue(dgdYakuinShiyoninKyuyo, New GrapeCity.Win.ElTabelle.MPosition(ctlRow, 4, 0))
                    End With

                End If

                ' The row is added only after all its fields are set, and intMeisaiId advances
                ' only for rows that were added.
                Me.ShinkokushoInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.AddM_HtsC06x05x03MeisaiRow(HtsC06x05x03MeisaiRow)

                intMeisaiId += 1

            End If

        Next

    End Sub

    ''' <summary>
    ''' 申告書区分コンボ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboJigyoYoshikiKbn()

        ' Index 0 is the default; it stays when the basic info type is "0" and when neither branch
        ' below applies.
        Me.cboJigyoYoshikiKbn.SelectedIndex = 0

        With Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            ' When the type is "0", the label and combo are hidden and index 0 is used.
            If .JigyoYoshikiKbn.Equals("0") Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
            ' When DenkiKyokyuGyoKbn is set, the combo is hidden and index 1 is forced. Only when
            ' both checks fail does the combo stay visible for the user to choose.
            ElseIf .DenkiKyokyuGyoKbn = True Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.SelectedIndex = 1
            End If
        End With

        ' This index serves as the JigyoYoshikiKbn text of both the totals row and the detail
        ' rows.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex

    End Sub

    ''' <summary>
    ''' ファンクションを活性化をする
    ''' </summary>
    Private Sub EnabledFunction()

        ' Labels and enables the six row-editing keys: add, insert, delete, forward, back and
        ' copy. Nothing is done when no function bar is attached.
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
    ''' ファンクションを非活性化をする
    ''' </summary>
    Private Sub DisabledFunction()

        ' Clears the labels and disables the same six keys that EnabledFunction turns on, again
        ' only when a function bar is attached.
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

    ''' <summary>
    ''' 指定された行が空白行かどうか
    ''' </summary>
    ''' <param name="mrow">対象行数</param>
    ''' <returns>True=空白行, False=空白行でない</returns>
    ''' <remarks></remarks>
    Private Function IsBlankMRow(ByVal mrow As Integer) As Boolean
        ' Every column and every sub-row is scanned, using the sub-row count of multi-row 0 for
        ' each row.
        For c As Integer = 0 To dgdYakuinShiyoninKyuyo.Template.Cells.MaxColumns - 1
            For r As Integer = 0 To dgdYakuinShiyoninKyuyo.GetMRow(0).MaxRows - 1
                ' Only cells that can be activated are tested, so text in other cells does not
                ' count. Any text, even only spaces, makes a row non-blank; this differs from the
                ' Trim check in GetDataHtsC06x05x03Meisai.
                If dgdYakuinShiyoninKyuyo(mrow, c, r).CanActivate AndAlso 0 < dgdYakuinShiyoninKyuyo(mrow, c, r).Text.Length Then
                    Return False
                End If
            Next r
        Next c

        Return True
    End Function

#End Region

End Class

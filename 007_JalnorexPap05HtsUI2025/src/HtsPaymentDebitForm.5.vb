' Lets the user edit two lists of up to ten lines each, one for payments (Shiharai) and one for
' receipts (Uketori), plus one totals row. All of them are kept per category: the category is the
' index chosen in cboJigyoYoshikiKbn and is held in nowJigyoYoshikiKbn.editRow. SetData copies
' rows from the shared ShinkokushoInputData into indexed text controls, and GetData writes the
' controls back, replacing that category's detail rows. On page entry everything is recalculated
' and then shown; on leaving, PageSave stores the screen and runs the cross-page calculation.
' Editing an interest amount runs CallCalcBeppyo, a save, calculate and redisplay round trip.
' IsSettingData and isPageAfterSelect keep GetData from firing while the screen is being filled.
Imports Jalnorex.Pap05.Framework.UI
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsC06x05x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' editRow is the category index, not a grid row. Its text is used as the JigyoYoshikiKbn key
    ''' in every row filter below. It is -1 until the form has loaded.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        Dim editRow As Integer      '編集中内容行
    End Structure

    ''' <summary>
    ''' Every Set and Get method reads and writes through this property, so the rows changed here
    ''' are the same rows the base page and the calculation calls see.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property

    ''' <summary>
    ''' Runs when the page is entered: it recalculates everything, then fills the screen, so the
    ''' totals shown are current before the user edits anything.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' While this flag is True, cboJigyoYoshikiKbn_SelectedIndexChanged skips GetData, so
            ' screen contents are not written back while the page is being entered.
            isPageAfterSelect = True
            '申告書入力データの中に画面で表示を行うデータが存在する場合
            If Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData Is Nothing _
                Or Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData Is Nothing _
                Or Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsC06x05x04Data Is Nothing Then
                'すべての計算ロジックによるデータの更新
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                '画面への内容表示
                SetData()
            End If
            ' This runs whether or not any data was found. It pairs with SetF9KeyDisable in
            ' PageBeforeSelect.
            SetF9KeyEnable()

            isPageAfterSelect = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' When MyBase.PageCheck is True it returns True at once, with no save and F9 left as it is.
    ''' Otherwise it saves the screen and disables F9 before leaving.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If MyBase.PageCheck Then
                Return True
            Else
                'データ保存（処理に失敗しても、画面を遷移する）
                PageSave()
                SetF9KeyDisable()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' GetData must come first so that the cross-page calculation works on what is on screen now.
    ''' GetData does nothing while IsSettingData is set.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        '入力された内容を直接クラスに設定する
        GetData()
        '同一画面内での表示内容へ反映するための計算ロジックを実行
        CalcControlC06x05x04()

    End Function

#Region "データ設定系メソッド"


    ''' <summary>
    ''' IsSettingData is held True across all three fills, so any GetData reached through events
    ''' raised while controls change returns at once instead of saving half-filled lines.
    ''' </summary>
    Private Sub SetData()
        IsSettingData = True
        SetDataC06x05x04ShiharaiMeisai()
        SetDataC06x05x04UketoriMeisai()
        SetDataC06x05x04()
        IsSettingData = False
    End Sub

    Private Sub SetDataC06x05x04ShiharaiMeisai()
        Dim editrow As Integer = 0
        Dim row As Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow

        ' Rows are sorted by MeisaiID so the nth row fills control n+1. For example, MeisaiID 3
        ' goes to the controls ending in 04. Control names go only up to 10. All ten lines are
        ' cleared first, so with no matching rows the controls are left empty.
        For idx As Integer = 0 To 9
            Me.txtShiharaiKbn(idx).Text = ""
            Me.txtKariName(idx).Text = ""
            Me.txtKariAdr(idx).Text = ""
            Me.txtShiharaiRishi(idx).Text = ""
            Me.txtKariireKin(idx).Text = ""
            Me.txtShiharaiBiko(idx).Text = ""
        Next
        ' The filter compares JigyoYoshikiKbn as text; editRow 1 gives "JigyoYoshikiKbn = '1'",
        ' sorted by MeisaiID. The same Select runs once for the count and again for the rows.
        If Not ((ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID").Length = 0)) Then
            Dim dr() As DataRow = ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID")
            For idx As Integer = 0 To dr.Length - 1
                row = CType(dr(idx), Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow)
                With row
                    '------------------------- 
                    '２０１４年度拡張項目対応
                    '-------------------------
                    HtsCommon.SetNValue(Me.txtShiharaiKbn(editrow), .NShiharaiKbn)
                    HtsCommon.SetNValue(Me.txtKariName(editrow), .NKariireName)
                    HtsCommon.SetNValue(Me.txtKariAdr(editrow), .NKariireAddress)
                    HtsCommon.SetNValue(Me.txtShiharaiRishi(editrow), .NShiharaiRishiGaku)
                    HtsCommon.SetNValue(Me.txtKariireKin(editrow), .NKariireKimatsuGenzaiGaku)
                    HtsCommon.SetNValue(Me.txtShiharaiBiko(editrow), .NBiko)
                    '-------------------------
                End With
                editrow += 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the payment side, but for the receipt table and its lender-side
    ''' controls (Uke and Kashi).
    ''' </summary>
    Private Sub SetDataC06x05x04UketoriMeisai()
        Dim editrow As Integer = 0
        Dim row As Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow
        ' All ten receipt lines are blanked first, so a category with no receipt rows shows an
        ' empty list.
        For idx As Integer = 0 To 9
            Me.txtUkeKbn(idx).Text = ""
            Me.txtKashiName(idx).Text = ""
            Me.txtKashiAdr(idx).Text = ""
            Me.txtUkeRishi(idx).Text = ""
            Me.txtKashiKin(idx).Text = ""
            Me.txtKashiBiko(idx).Text = ""
        Next
        If Not ((ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID").Length = 0)) Then
            Dim dr() As DataRow = ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID")
            For idx As Integer = 0 To dr.Length - 1
                row = CType(dr(idx), Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow)
                With row
                    '------------------------- 
                    '２０１４年度拡張項目対応
                    '-------------------------
                    HtsCommon.SetNValue(Me.txtUkeKbn(editrow), .NUketoriKbn)
                    HtsCommon.SetNValue(Me.txtKashiName(editrow), .NKashitsukeName)
                    HtsCommon.SetNValue(Me.txtKashiAdr(editrow), .NKashitsukeAddress)
                    HtsCommon.SetNValue(Me.txtUkeRishi(editrow), .NUketoriRishiGaku)
                    HtsCommon.SetNValue(Me.txtKashiKin(editrow), .NKashitsukeKimatsuGenzaiGaku)
                    HtsCommon.SetNValue(Me.txtKashiBiko(editrow), .NUketoriBiko)
                    '-------------------------
                End With
                editrow += 1
            Next
        End If
    End Sub


    ''' <summary>
    ''' One summary row per category is expected. If several match, the totals of the last one stay
    ''' on screen. The totals are cleared first, so a category without a summary row shows them empty.
    ''' </summary>
    Private Sub SetDataC06x05x04()
        Dim editrow As Integer = 0
        Dim row As Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row
        ' DBNull clears the three totals, so they stay blank when the category has no totals row.
        HtsCommon.SetNValue(Me.txtShiharaiRishiTotal, DBNull.Value)
        HtsCommon.SetNValue(Me.txtUkeRishiTatol, DBNull.Value)
        HtsCommon.SetNValue(Me.txtCalcRishi, DBNull.Value)
        ' No sort order is given here, so when several rows match, which one is last depends on
        ' the table's row order.
        If Not ((ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'").Length = 0)) Then
            Dim dr() As DataRow = ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")
            For idx As Integer = 0 To dr.Length - 1
                row = CType(dr(idx), Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row)
                With row

                    HtsCommon.SetNValue(Me.txtShiharaiRishiTotal, .NShiharaiRishiTotal)
                    HtsCommon.SetNValue(Me.txtUkeRishiTatol, .NUketoriRishiTotal)
                    HtsCommon.SetNValue(Me.txtCalcRishi, .NSashihikiRishiTotal)

                End With
                editrow += 1
            Next
        End If
    End Sub
#End Region

#Region "データ取得系メソッド"

    ''' <summary>
    ''' Every write from screen to data passes through here, so the IsSettingData check covers
    ''' PageSave, CallCalcBeppyo and category switches alike.
    ''' </summary>
    Private Sub GetData()
        '「SetData」実行中に発生するイベントの抑制
        If IsSettingData Then
            Exit Sub
        End If

        GetDataC06x05x04ShiharaiMeisai()
        GetDataC06x05x04UketoriMeisai()
        GetDataC06x05x04()

    End Sub

    ''' <summary>
    ''' Rebuilds the payment rows of the current category from the screen: it first deletes them,
    ''' then adds ten fresh rows, one per line, including blank lines. After a save the category
    ''' always holds exactly ten rows with MeisaiID 0 to 9.
    ''' </summary>
    Private Sub GetDataC06x05x04ShiharaiMeisai()
        Dim editrow As Integer = 0
        Dim meisaiid As Integer = 0
        Dim row As Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow

        '取得前に一旦すべて削除しておく
        For Each row In ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")
            ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.RemoveM_HtsC06x05x04ShiharaiMeisaiRow(row)
        Next

        For editrow = 0 To 9
            row = ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            With row
                ' The office and client IDs come from UserContext, so every rebuilt row carries
                ' the IDs of the current user context.
                .NJimushoID = UserContext.JimushoID
                .NNaibuID = UserContext.Komonsaki.NaibuID
                .JigyoYoshikiKbn = nowJigyoYoshikiKbn.editRow.ToString
                ' MeisaiID equals the line index here, so reloading in MeisaiID order puts each
                ' line back in its own place.
                .NMeisaiID = meisaiid
                '------------------------- 
                '２０１４年度拡張項目対応
                '-------------------------
                .NShiharaiKbn = HtsCommon.GetNValue(Me.txtShiharaiKbn(editrow))
                .NKariireName = HtsCommon.GetNValue(Me.txtKariName(editrow))
                .NKariireAddress = HtsCommon.GetNValue(Me.txtKariAdr(editrow))
                .NShiharaiRishiGaku = HtsCommon.GetNValue(Me.txtShiharaiRishi(editrow))
                .NKariireKimatsuGenzaiGaku = HtsCommon.GetNValue(Me.txtKariireKin(editrow))
                .NBiko = HtsCommon.GetNValue(Me.txtShiharaiBiko(editrow))
                '-------------------------
            End With
            ShinkokushoInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.AddM_HtsC06x05x04ShiharaiMeisaiRow(row)
            meisaiid += 1
        Next
        row = Nothing
    End Sub

    ''' <summary>
    ''' Receipt counterpart of GetDataC06x05x04ShiharaiMeisai: it deletes the category's rows, then
    ''' adds ten rows with MeisaiID 0 to 9 from the receipt controls.
    ''' </summary>
    Private Sub GetDataC06x05x04UketoriMeisai()
        Dim editrow As Integer = 0
        Dim meisaiid As Integer = 0
        Dim row As Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow

        '取得前に一旦すべて削除しておく
        For Each row In ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")
            ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.RemoveM_HtsC06x05x04UketoriMeisaiRow(row)
        Next

        For editrow = 0 To 9
            row = ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            row = ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            With row
                .NJimushoID = UserContext.JimushoID
                .NNaibuID = UserContext.Komonsaki.NaibuID
                .JigyoYoshikiKbn = nowJigyoYoshikiKbn.editRow.ToString
                .NMeisaiID = meisaiid
                '------------------------- 
                '２０１４年度拡張項目対応
                '-------------------------
                .NUketoriKbn = HtsCommon.GetNValue(Me.txtUkeKbn(editrow))
                .NKashitsukeName = HtsCommon.GetNValue(Me.txtKashiName(editrow))
                .NKashitsukeAddress = HtsCommon.GetNValue(Me.txtKashiAdr(editrow))
                .NUketoriRishiGaku = HtsCommon.GetNValue(Me.txtUkeRishi(editrow))
                .NKashitsukeKimatsuGenzaiGaku = HtsCommon.GetNValue(Me.txtKashiKin(editrow))
                .NUketoriBiko = HtsCommon.GetNValue(Me.txtKashiBiko(editrow))
                '-------------------------
            End With
            ShinkokushoInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.AddM_HtsC06x05x04UketoriMeisaiRow(row)
            meisaiid += 1
        Next
        row = Nothing
    End Sub

    ''' <summary>
    ''' Makes sure the category has a totals row and creates one with only its IDs and key when it
    ''' is missing. No screen value is written into it; the totals come from the calculation
    ''' results.
    ''' </summary>
    Private Sub GetDataC06x05x04()
        Dim row As Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row
        If (ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'").Length = 0) Then
            row = ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            row.NJimushoID = UserContext.JimushoID
            row.NNaibuID = UserContext.Komonsaki.NaibuID
            row.JigyoYoshikiKbn = nowJigyoYoshikiKbn.editRow.ToString
        Else
            ' Picks the existing row whose JigyoYoshikiKbn matches the category key.
            row = CType(ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'")(0), Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row)
        End If

        ' A row made by NewM_HtsC06x05x04Row is not in the table until it is added. So this second
        ' count is still zero only in the create branch, and an existing row is never added twice.
        If (ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'").Length = 0) Then
            ShinkokushoInputData.HtsC06x05x04Data.M_HtsC06x05x04.AddM_HtsC06x05x04Row(row)
        End If
        row = Nothing
    End Sub


#End Region

    ''' <summary>
    ''' Picks the starting category from the first basic-info row, so that table must hold at least
    ''' one row. When JigyoYoshikiKbn is "0", the combo is hidden and stays at 0. When
    ''' DenkiKyokyuGyoKbn is True, it is hidden and forced to 1. Otherwise it stays visible at 0.
    ''' </summary>
    Private Sub SetCboJigyoYoshikiKbn()

        ' 事業指定から「国民健康保険の給付のみを行う」場合は事業場要綱を手動で選択できないようにする。
        cboJigyoYoshikiKbn.SelectedIndex = 0
        Dim row As Data2025.HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0)
        If row.JigyoYoshikiKbn.Equals("0") Then
            lblJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.Visible = False
        ElseIf row.DenkiKyokyuGyoKbn = True Then
            ' 非表示の場合、コンボボックスに選択項目が無い状態を避けるため
            lblJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.Visible = False
            '国保直診
            cboJigyoYoshikiKbn.SelectedIndex = 1
        End If
        row = Nothing

        ' The handler has usually set editRow already. This line also covers the case where
        ' SelectedIndex did not change and no event fired.
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex

    End Sub

#Region "動的コントロール取得"
    ''' <summary>
    ''' Looks up a line's control by name inside DetailPanel: index 0 to 9 becomes suffix "01" to
    ''' "10" through the "0#" format, so index 4 finds txtShiharaiKbn05. The properties below use
    ''' the same pattern.
    ''' </summary>
    Private ReadOnly Property txtShiharaiKbn(ByVal index As Integer) As Framework.Ui.JalnorexTextEditor
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtShiharaiKbn" & (index + 1).ToString("0#")), Framework.Ui.JalnorexTextEditor)
        End Get
    End Property
    Private ReadOnly Property txtKariName(ByVal index As Integer) As Framework.Ui.JalnorexMultiLineTextBox
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKariName" & (index + 1).ToString("0#")), Framework.Ui.JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtKariAdr(ByVal index As Integer) As Framework.Ui.JalnorexMultiLineTextBox
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKariAdr" & (index + 1).ToString("0#")), Framework.Ui.JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtShiharaiBiko(ByVal index As Integer) As Framework.Ui.JalnorexMultiLineTextBox
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtShiharaiBiko" & (index + 1).ToString("0#")), Framework.Ui.JalnorexMultiLineTextBox)
        End Get
    End Property
    ''' <summary>
    ''' Amount fields are numeric editors, while names, addresses and notes are multi-line text
    ''' boxes. A DirectCast to the wrong type would throw.
    ''' </summary>
    Private ReadOnly Property txtShiharaiRishi(ByVal index As Integer) As Framework.Ui.JalnorexNumericEditor
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtShiharaiRishi" & (index + 1).ToString("0#")), Framework.Ui.JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtKariireKin(ByVal index As Integer) As Framework.Ui.JalnorexNumericEditor
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKariireKin" & (index + 1).ToString("0#")), Framework.Ui.JalnorexNumericEditor)
        End Get
    End Property
    ''' <summary>
    ''' Receipt-side lookups follow the same index-to-suffix rule, so line index 9 maps to controls
    ''' ending in 10.
    ''' </summary>
    Private ReadOnly Property txtUkeKbn(ByVal index As Integer) As Framework.Ui.JalnorexTextEditor
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtUkeKbn" & (index + 1).ToString("0#")), Framework.Ui.JalnorexTextEditor)
        End Get
    End Property
    Private ReadOnly Property txtKashiName(ByVal index As Integer) As Framework.Ui.JalnorexMultiLineTextBox
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKashiName" & (index + 1).ToString("0#")), Framework.Ui.JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtKashiAdr(ByVal index As Integer) As Framework.Ui.JalnorexMultiLineTextBox
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKashiAdr" & (index + 1).ToString("0#")), Framework.Ui.JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtKashiBiko(ByVal index As Integer) As Framework.Ui.JalnorexMultiLineTextBox
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKashiBiko" & (index + 1).ToString("0#")), Framework.Ui.JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtUkeRishi(ByVal index As Integer) As Framework.Ui.JalnorexNumericEditor
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtUkeRishi" & (index + 1).ToString("0#")), Framework.Ui.JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtKashiKin(ByVal index As Integer) As Framework.Ui.JalnorexNumericEditor
        Get
            Return DirectCast(Framework.Ui.UiUtil.FindControl(Me.DetailPanel, "txtKashiKin" & (index + 1).ToString("0#")), Framework.Ui.JalnorexNumericEditor)
        End Get
    End Property
#End Region

#Region "4-5-4 借入金等明細書"

    ''' <summary>
    ''' Wired to all twenty interest-amount boxes. It checks the Modified flag of every box, not
    ''' just the sender, so focus leaving an unchanged box still recalculates while any other box is
    ''' marked modified.
    ''' </summary>
    Private Sub calcTotalKingaku_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtShiharaiRishi10.Validating, txtShiharaiRishi09.Validating, txtShiharaiRishi08.Validating, txtShiharaiRishi07.Validating, txtShiharaiRishi06.Validating, txtShiharaiRishi05.Validating, txtShiharaiRishi04.Validating, txtShiharaiRishi03.Validating, txtShiharaiRishi02.Validating, txtShiharaiRishi01.Validating, txtUkeRishi10.Validating, txtUkeRishi09.Validating, txtUkeRishi08.Validating, txtUkeRishi07.Validating, txtUkeRishi06.Validating, txtUkeRishi05.Validating, txtUkeRishi04.Validating, txtUkeRishi03.Validating, txtUkeRishi02.Validating, txtUkeRishi01.Validating
        '利子利益配当額合計でデータ未入力、値変化では処理を行わない
        If txtShiharaiRishi01.Modified OrElse
           txtShiharaiRishi02.Modified OrElse
           txtShiharaiRishi03.Modified OrElse
           txtShiharaiRishi04.Modified OrElse
           txtShiharaiRishi05.Modified OrElse
           txtShiharaiRishi06.Modified OrElse
           txtShiharaiRishi07.Modified OrElse
           txtShiharaiRishi08.Modified OrElse
           txtShiharaiRishi09.Modified OrElse
           txtShiharaiRishi10.Modified OrElse
           txtUkeRishi01.Modified OrElse
           txtUkeRishi02.Modified OrElse
           txtUkeRishi03.Modified OrElse
           txtUkeRishi04.Modified OrElse
           txtUkeRishi05.Modified OrElse
           txtUkeRishi06.Modified OrElse
           txtUkeRishi07.Modified OrElse
           txtUkeRishi08.Modified OrElse
           txtUkeRishi09.Modified OrElse
           txtUkeRishi10.Modified Then
            '計算ロジック実行
            CallCalcBeppyo()
        End If

    End Sub

    ''' <summary>
    ''' 借入金額/貸付金額が変更された場合
    ''' </summary>
    Private Sub Kariirekin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtKariireKin10.Validated, txtKariireKin09.Validated, txtKariireKin08.Validated, txtKariireKin07.Validated, txtKariireKin06.Validated, _
    txtKariireKin05.Validated, txtKariireKin04.Validated, txtKariireKin03.Validated, txtKariireKin02.Validated, txtKariireKin01.Validated, _
    txtKashiKin10.Validated, txtKashiKin09.Validated, txtKashiKin08.Validated, txtKashiKin07.Validated, txtKashiKin06.Validated, _
    txtKashiKin05.Validated, txtKashiKin04.Validated, txtKashiKin03.Validated, txtKashiKin02.Validated, txtKashiKin01.Validated

        ' The DirectCast holds for every handled sender, since all twenty are numeric editors
        ' reached through txtKariireKin and txtKashiKin.
        Dim work As Framework.Ui.JalnorexNumericEditor
        work = DirectCast(sender, Framework.Ui.JalnorexNumericEditor)
        '変更されているか判定
        If work.Modified Then
            ' The match is on exact text, so "0", "-0" and a lone "-" are blanked, but "00" or
            ' "0.0" are left as typed.
            If work.Text = "-" OrElse
                work.Text = "0" OrElse
                work.Text = "-0" Then '0 or -0 or -にはしない
                work.Text = ""
            End If
        End If

    End Sub

#End Region


#Region "画面間計算ロジック"

    ''' <summary>
    ''' On load the category is reset before the combo is set up, so the first index change only
    ''' displays data and writes nothing back.
    ''' </summary>
    Private Sub frmHtsC06x05x04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '' 2012/03/07 No.043-C0403-Ⅰ
            nowJigyoYoshikiKbn.editRow = -1
            SetCboJigyoYoshikiKbn()


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: the screen is saved under the old category before editRow changes, then
    ''' the new one is loaded. Switching from 0 to 1 writes rows keyed "0", sets editRow to 1, then
    ''' shows rows keyed "1".
    ''' </summary>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        ' 2012/03/07 No.043-C0403-Ⅰ
        If (-1 < nowJigyoYoshikiKbn.editRow AndAlso Not isPageAfterSelect) Then
            GetData()
        End If
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex
        SetData()
    End Sub

#Region "計算ロジック"

    ''' <summary>
    ''' 別表計算ロジックを呼ぶ
    ''' </summary>
    Private Sub CallCalcBeppyo()
        ' Saves the screen, converts the input data to a DataSet, sends it through the gateway's
        ' CalcBeppyo, merges the result back with SetCalcData, then redisplays everything. SetData
        ' runs through IsSettingData, so the redisplay cannot trigger another save.
        Dim gw As New Ui.ServiceGateway2025.HtsC06x05x04CalcLogicGW
        Dim ds As New DataSet

        '最新のデータ取得
        GetData()

        'データ設定
        ds = HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)
        '計算処理を呼び出し
        HtsCommon.SetCalcData(gw.CalcBeppyo(UserContext, ds), ShinkokushoInputData)
        '未入力の項目を上書かないように画面に表示するデータを戻しておく
        SetData()

        ' The DataSet is the one returned by ToDataSetShinkokushoData, and it is disposed once its
        ' results have been merged.
        ds.Dispose()
        ds = Nothing
        gw = Nothing
    End Sub

    ''' <summary>
    ''' 他画面連携の計算ロジックを呼ぶ
    ''' </summary>
    Private Sub CalcControlC06x05x04()

        ' No GetData is run here, so this calculation sees only what was already written back;
        ' PageSave calls GetData just before it.
        Dim gw As New Ui.ServiceGateway2025.HtsC06x05x04CalcLogicGW
        Dim ds As New DataSet

        '計算処理を呼び出し
        ds = gw.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' SetCalcData merges the results into ShinkokushoInputData, but nothing is redisplayed
        ' here because the page is being left.
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing
        gw = Nothing
    End Sub
#End Region


#End Region


End Class

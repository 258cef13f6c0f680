' Implements a tax form page that edits one header record and a set of detail rows (one per
' business period, matched to control suffixes 1 to 6), with period dates, plain amounts and
' amounts the user can flag as overwritten. Data flows both ways between on-screen controls and
' the typed data set held by the page base. SetData copies controls into rows and then
' recalculates; ShowData copies rows back to controls, so RefreshControls runs the two in that
' order after any edit. The m_isPageBeforeSelect and IsSettingData flags stop control events from
' starting a refresh while the page is being left or filled. F5 toggles the overwrite flag of
' whichever overwritable amount control has focus.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB16x10
    Inherits frmHtsTreePageBase

#Region " 結果・ヘッダー・明細項目データセット "

    ''' <summary>
    ''' 実際のデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly Property ResultData() As HtsShinkokushoInputData
        Get
            ' Casts the page base's HtsData to the return input data set. Every data access in
            ' this form goes through this cast, so HtsData must hold that type.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' ヘッダーデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property B16x10DataSet() As HtsB16x10Data
        Get
            ' Holds the header table; SetData and ShowData find one row in it by office ID and
            ' client internal ID.
            Return ResultData.HtsB16x10Data
        End Get
    End Property

    ''' <summary>
    ''' 明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property B16x10MeisaiDataSet() As HtsB16x10MeisaiData
        Get
            ' Holds the detail table; rows are found by MeisaiID using the values in
            ' DataMeisaiNaibuIDList.
            Return ResultData.HtsB16x10MeisaiData
        End Get
    End Property

#End Region

#Region " フォームイベント "

    ''' <summary>
    ''' Runs once when the form loads. The special purchase-deduction fields stay enabled only when
    ''' the client's business year ends on or after the cutoff date in the code.
    ''' </summary>
    Private Sub frmHtsB16x10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For earlier year-ends, the two labels, the number label and the input box are all
        ' disabled.
        If UserContext.Komonsaki.ToJigyoNendo < DateValue("2015/10/01") Then
            UIUtil.SetEnable(lblDojyoSpecialKazeishireKojoTaishogai1, False)
            UIUtil.SetEnable(lblDojyoSpecialKazeishireKojoTaishogai2, False)
            UIUtil.SetEnable(lblDojyoSpecialKazeishireKojoTaishogaiNo, False)
            UIUtil.SetEnable(txtDojyoSpecialKazeishireKojoTaishogai, False)
        End If
    End Sub

#End Region

#Region " コントロールイベント "

    ''' <summary>
    ''' Shows and enables the F5 overwrite toggle while any of the 30 overwritable detail amount
    ''' controls has focus. The Leave handler below undoes this, so F5 works only inside these
    ''' controls.
    ''' </summary>
    Private Sub UwagakiRendoNumericControlEnter(sender As Object, e As EventArgs) Handles _
        txtSashihikiSonkinSanyuFusokugaku1.Enter, txtSashihikiSonkinSanyuFusokugaku2.Enter, txtSashihikiSonkinSanyuFusokugaku3.Enter, txtSashihikiSonkinSanyuFusokugaku4.Enter, txtSashihikiSonkinSanyuFusokugaku5.Enter, txtSashihikiSonkinSanyuFusokugaku6.Enter, _
        txtTokiSonkinSanyuGendogaku1.Enter, txtTokiSonkinSanyuGendogaku2.Enter, txtTokiSonkinSanyuGendogaku3.Enter, txtTokiSonkinSanyuGendogaku4.Enter, txtTokiSonkinSanyuGendogaku5.Enter, txtTokiSonkinSanyuGendogaku6.Enter, _
        txtSonkinChokaYokukiKurikoshigaku1.Enter, txtSonkinChokaYokukiKurikoshigaku2.Enter, txtSonkinChokaYokukiKurikoshigaku3.Enter, txtSonkinChokaYokukiKurikoshigaku4.Enter, txtSonkinChokaYokukiKurikoshigaku5.Enter, txtSonkinChokaYokukiKurikoshigaku6.Enter, _
        txtSonkinChokaNinyogaku1.Enter, txtSonkinChokaNinyogaku2.Enter, txtSonkinChokaNinyogaku3.Enter, txtSonkinChokaNinyogaku4.Enter, txtSonkinChokaNinyogaku5.Enter, txtSonkinChokaNinyogaku6.Enter, _
        txtSashihikiSonkinSanyuChokagaku1.Enter, txtSashihikiSonkinSanyuChokagaku2.Enter, txtSashihikiSonkinSanyuChokagaku3.Enter, txtSashihikiSonkinSanyuChokagaku4.Enter, txtSashihikiSonkinSanyuChokagaku5.Enter, txtSashihikiSonkinSanyuChokagaku6.Enter
        Try
            ' Failures here are shown in a message box and not rethrown, so a focus change never
            ' crashes the form.
            SetEnabledUwagekiRendoFunctionButton(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the F5 caption and disables F5 when focus leaves an overwritable amount control.
    ''' UwagakiRendoF5KeyDown checks this enabled state first.
    ''' </summary>
    Private Sub UwagakiRendoControlNumericLeave(sender As Object, e As EventArgs) Handles _
        txtSashihikiSonkinSanyuFusokugaku1.Leave, txtSashihikiSonkinSanyuFusokugaku2.Leave, txtSashihikiSonkinSanyuFusokugaku3.Leave, txtSashihikiSonkinSanyuFusokugaku4.Leave, txtSashihikiSonkinSanyuFusokugaku5.Leave, txtSashihikiSonkinSanyuFusokugaku6.Leave, _
        txtTokiSonkinSanyuGendogaku1.Leave, txtTokiSonkinSanyuGendogaku2.Leave, txtTokiSonkinSanyuGendogaku3.Leave, txtTokiSonkinSanyuGendogaku4.Leave, txtTokiSonkinSanyuGendogaku5.Leave, txtTokiSonkinSanyuGendogaku6.Leave, _
        txtSonkinChokaYokukiKurikoshigaku1.Leave, txtSonkinChokaYokukiKurikoshigaku2.Leave, txtSonkinChokaYokukiKurikoshigaku3.Leave, txtSonkinChokaYokukiKurikoshigaku4.Leave, txtSonkinChokaYokukiKurikoshigaku5.Leave, txtSonkinChokaYokukiKurikoshigaku6.Leave, _
        txtSonkinChokaNinyogaku1.Leave, txtSonkinChokaNinyogaku2.Leave, txtSonkinChokaNinyogaku3.Leave, txtSonkinChokaNinyogaku4.Leave, txtSonkinChokaNinyogaku5.Leave, txtSonkinChokaNinyogaku6.Leave, _
        txtSashihikiSonkinSanyuChokagaku1.Leave, txtSashihikiSonkinSanyuChokagaku2.Leave, txtSashihikiSonkinSanyuChokagaku3.Leave, txtSashihikiSonkinSanyuChokagaku4.Leave, txtSashihikiSonkinSanyuChokagaku5.Leave, txtSashihikiSonkinSanyuChokagaku6.Leave
        Try
            SetEnabledUwagekiRendoFunctionButton(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates after the user edits an overwritable amount.
    ''' </summary>
    Private Sub UwagakiRendoControlNumericValidated(sender As Object, e As System.EventArgs) Handles _
        txtSashihikiSonkinSanyuFusokugaku1.Validated, txtSashihikiSonkinSanyuFusokugaku2.Validated, txtSashihikiSonkinSanyuFusokugaku3.Validated, txtSashihikiSonkinSanyuFusokugaku4.Validated, txtSashihikiSonkinSanyuFusokugaku5.Validated, txtSashihikiSonkinSanyuFusokugaku6.Validated, _
        txtTokiSonkinSanyuGendogaku1.Validated, txtTokiSonkinSanyuGendogaku2.Validated, txtTokiSonkinSanyuGendogaku3.Validated, txtTokiSonkinSanyuGendogaku4.Validated, txtTokiSonkinSanyuGendogaku5.Validated, txtTokiSonkinSanyuGendogaku6.Validated, _
        txtSonkinChokaYokukiKurikoshigaku1.Validated, txtSonkinChokaYokukiKurikoshigaku2.Validated, txtSonkinChokaYokukiKurikoshigaku3.Validated, txtSonkinChokaYokukiKurikoshigaku4.Validated, txtSonkinChokaYokukiKurikoshigaku5.Validated, txtSonkinChokaYokukiKurikoshigaku6.Validated, _
        txtSonkinChokaNinyogaku1.Validated, txtSonkinChokaNinyogaku2.Validated, txtSonkinChokaNinyogaku3.Validated, txtSonkinChokaNinyogaku4.Validated, txtSonkinChokaNinyogaku5.Validated, txtSonkinChokaNinyogaku6.Validated, _
        txtSashihikiSonkinSanyuChokagaku1.Validated, txtSashihikiSonkinSanyuChokagaku2.Validated, txtSashihikiSonkinSanyuChokagaku3.Validated, txtSashihikiSonkinSanyuChokagaku4.Validated, txtSashihikiSonkinSanyuChokagaku5.Validated, txtSashihikiSonkinSanyuChokagaku6.Validated
        Try
            ' PageBeforeSelect sets this flag and then calls Validate, which fires Validated
            ' events. Returning here keeps those events from running a second SetData and ShowData
            ' while the page is being left, since PageBeforeSelect saves the data itself.
            If m_isPageBeforeSelect Then
                Return
            End If
            Dim targetControl As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            ' Modified is true only after the user changes the value. Resetting it after the
            ' refresh means focus can pass in and out of an unchanged box without another
            ' calculation.
            If targetControl.Modified Then
                RefreshControls()
                targetControl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the overwrite flag of an overwritable control changes, whether by F5 or by the
    ''' control itself.
    ''' </summary>
    Private Sub UwagakiRendoControlNumericOverWriteCheckedChanged() Handles _
        txtSashihikiSonkinSanyuFusokugaku1.OverWriteCheckedChanged, txtSashihikiSonkinSanyuFusokugaku2.OverWriteCheckedChanged, txtSashihikiSonkinSanyuFusokugaku3.OverWriteCheckedChanged, txtSashihikiSonkinSanyuFusokugaku4.OverWriteCheckedChanged, txtSashihikiSonkinSanyuFusokugaku5.OverWriteCheckedChanged, txtSashihikiSonkinSanyuFusokugaku6.OverWriteCheckedChanged, _
        txtTokiSonkinSanyuGendogaku1.OverWriteCheckedChanged, txtTokiSonkinSanyuGendogaku2.OverWriteCheckedChanged, txtTokiSonkinSanyuGendogaku3.OverWriteCheckedChanged, txtTokiSonkinSanyuGendogaku4.OverWriteCheckedChanged, txtTokiSonkinSanyuGendogaku5.OverWriteCheckedChanged, txtTokiSonkinSanyuGendogaku6.OverWriteCheckedChanged, _
        txtSonkinChokaYokukiKurikoshigaku1.OverWriteCheckedChanged, txtSonkinChokaYokukiKurikoshigaku2.OverWriteCheckedChanged, txtSonkinChokaYokukiKurikoshigaku3.OverWriteCheckedChanged, txtSonkinChokaYokukiKurikoshigaku4.OverWriteCheckedChanged, txtSonkinChokaYokukiKurikoshigaku5.OverWriteCheckedChanged, txtSonkinChokaYokukiKurikoshigaku6.OverWriteCheckedChanged, _
        txtSonkinChokaNinyogaku1.OverWriteCheckedChanged, txtSonkinChokaNinyogaku2.OverWriteCheckedChanged, txtSonkinChokaNinyogaku3.OverWriteCheckedChanged, txtSonkinChokaNinyogaku4.OverWriteCheckedChanged, txtSonkinChokaNinyogaku5.OverWriteCheckedChanged, txtSonkinChokaNinyogaku6.OverWriteCheckedChanged, _
        txtSashihikiSonkinSanyuChokagaku1.OverWriteCheckedChanged, txtSashihikiSonkinSanyuChokagaku2.OverWriteCheckedChanged, txtSashihikiSonkinSanyuChokagaku3.OverWriteCheckedChanged, txtSashihikiSonkinSanyuChokagaku4.OverWriteCheckedChanged, txtSashihikiSonkinSanyuChokagaku5.OverWriteCheckedChanged, txtSashihikiSonkinSanyuChokagaku6.OverWriteCheckedChanged
        Try
            ' ShowData sets IsOverWrite through SetNValue while IsSettingData is True. Returning
            ' here stops the fill from starting a refresh on itself.
            If IsSettingData Then Return
            Dim targetControl As JalnorexResultNumericEditor = GetFocusedResultNumericControl()
            ' Only the control that has focus is considered, and a refresh runs only when its new
            ' state is overwrite. Switching overwrite off does not recalculate here.
            If targetControl IsNot Nothing AndAlso UIUtil.GetResultTextState(targetControl) = UIUtil.TextState.OverWrite Then
                RefreshControls()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the overwritable handler for plain numeric editors: period amounts,
    ''' carried-over amounts and header amounts. It refreshes only when the user actually changed
    ''' the value.
    ''' </summary>
    Private Sub NumericControlValidated(sender As Object, e As EventArgs) Handles _
        txtTokiSonkinKeirigaku1.Validated, txtTokiSonkinKeirigaku2.Validated, txtTokiSonkinKeirigaku3.Validated, txtTokiSonkinKeirigaku4.Validated, txtTokiSonkinKeirigaku5.Validated, txtTokiSonkinKeirigaku6.Validated, _
        txtZenkiSonkinSanyuGaku1.Validated, txtZenkiSonkinSanyuGaku2.Validated, txtZenkiSonkinSanyuGaku3.Validated, txtZenkiSonkinSanyuGaku4.Validated, txtZenkiSonkinSanyuGaku5.Validated, txtZenkiSonkinSanyuGaku6.Validated, _
        txtSonkinChokaZenkiKurikoshigaku1.Validated, txtSonkinChokaZenkiKurikoshigaku2.Validated, txtSonkinChokaZenkiKurikoshigaku3.Validated, txtSonkinChokaZenkiKurikoshigaku4.Validated, txtSonkinChokaZenkiKurikoshigaku5.Validated, txtSonkinChokaZenkiKurikoshigaku6.Validated, _
        txtKurinobeShohizegaku1.Validated, txtKurinobeShohizegaku2.Validated, txtKurinobeShohizegaku3.Validated, txtKurinobeShohizegaku4.Validated, txtKurinobeShohizegaku5.Validated, _
        txtKazeiHyojyunShohiZeigaku.Validated, txtKazeiShireZeigaku.Validated, txtDojyoShohizeiKojoTaishogai.Validated, txtDojyoShisanKingaku.Validated, txtTokiSonkinSanyugaku.Validated, _
        txtDojyo80perIjyoKojoTaishogai.Validated, txtDojyoTanaoroshiKojoTaishogai.Validated, txtDojyo20perMimanKojoTaishogai.Validated, _
        txtKazeiUriageWariai.Validated, txtDojyoSpecialKazeishireKojoTaishogai.Validated
        Try
            ' Same reason as above: skips the refresh while PageBeforeSelect is running Validate.
            If m_isPageBeforeSelect Then
                Return
            End If
            Dim targetControl As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            If targetControl.Modified Then
                Me.RefreshControls()
                targetControl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles only the period from/to boxes for suffixes 1 to 5, because suffix 6 has no date
    ''' controls. These refresh on every Validated, with no Modified check and no page-leave check.
    ''' </summary>
    Private Sub DateTimeEditor3ControlValidated(sender As Object, e As EventArgs) Handles _
        txtJigyoNendoFrom1.Validated, txtJigyoNendoFrom2.Validated, txtJigyoNendoFrom3.Validated, txtJigyoNendoFrom4.Validated, txtJigyoNendoFrom5.Validated, _
        txtJigyoNendoTo1.Validated, txtJigyoNendoTo2.Validated, txtJigyoNendoTo3.Validated, txtJigyoNendoTo4.Validated, txtJigyoNendoTo5.Validated
        Try
            Me.RefreshControls()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles overwrite on the focused overwritable control. The OverWriteCheckedChanged event
    ''' that follows decides whether to recalculate.
    ''' </summary>
    Private Sub UwagakiRendoF5KeyDown() Handles Me.F5KeyDown
        ' F5 is enabled only while an overwritable amount control has focus (see the Enter and
        ' Leave handlers), so other controls ignore the key.
        If Not Me.FunctionControler.F5Enabled Then
            Return
        End If
        Dim targetControl As JalnorexResultNumericEditor = GetFocusedResultNumericControl()
        ' GetFocusedResultNumericControl returns Nothing if focus moved before the key was
        ' handled, so the toggle is skipped in that case.
        If targetControl IsNot Nothing Then
            targetControl.IsOverWrite = Not targetControl.IsOverWrite
        End If
    End Sub

    ''' <summary>
    ''' Drops the form's references to its control and column-name lists when the form is disposed.
    ''' </summary>
    Private Sub MyDisposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Me.HeaderDataControls = Nothing
        Me.TargetColumnNameBase4ResultNumericEditor = Nothing
        Me.TargetColumnNameBase4NumericEditor = Nothing
        Me.TargetColumnNameBase4DateTimeEditor3 = Nothing
        ControlPostFixList = Nothing
        DataMeisaiNaibuIDList = Nothing
    End Sub

#End Region

#Region " ページ処理 "

    ''' <summary>
    ''' Runs each time the page is shown. It makes sure detail rows exist, recalculates everything,
    ''' then fills the controls.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Cleared first so that Validated handlers respond normally on this page again.
            Me.m_isPageBeforeSelect = False
            ' When the detail table is empty, one row is created for each entry in
            ' DataMeisaiNaibuIDList. ShowData and SetData read rowMeisai(0) with no empty check,
            ' so these rows must exist first.
            If Me.B16x10MeisaiDataSet.M_HtsB16x10Meisai.Rows.Count = 0 Then
                '明細データが存在しない場合、作成する
                CreateInitialiHtsB16x10MeisaiData(Me.B16x10MeisaiDataSet.M_HtsB16x10Meisai)
            End If
            ' Recalculates the whole return from the stored data before display, so computed
            ' fields are up to date when the page opens.
            Me.HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ResultData)
            ' ShowData must follow the calculation so the controls show the calculated values.
            ShowData()
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs before moving away from the page. It returns True to report an error, and False after
    ''' the controls have been saved into the data set.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Set for the whole method so the Validated handlers, fired by Validate inside
            ' PageCheck, do not refresh the screen.
            Me.m_isPageBeforeSelect = True
            Dim isError As Boolean = PageCheck()
            If Not isError Then
                ' Saving happens only when the check passes, so values that failed the check are
                ' never written to the rows.
                Me.SetData()
                Me.SetF9KeyDisable()
            End If
            Return isError
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' An unexpected failure is treated like a validation error, so the caller gets True
            ' and nothing is saved.
            Return True
        Finally
            ' Always reset, even on an exception, so later edits on this page still refresh the
            ' screen.
            Me.m_isPageBeforeSelect = False
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the page has an error. It checks, in order: control validation, the base
    ''' page check, then that each period's from/to dates are both given or both empty, with from
    ''' not later than to.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        ' Validate fires Validated on the focused control, which may refresh the screen unless
        ' m_isPageBeforeSelect is set.
        Dim hasError As Boolean = Not Me.Validate()
        If Not hasError Then
            hasError = MyBase.PageCheck()
            If Not hasError Then
                Dim txtPeriodFrom As JalnorexDateTimeEditor3 = Nothing
                Dim txtPeriodTo As JalnorexDateTimeEditor3 = Nothing
                Dim firstErrorControl As JalnorexDateTimeEditor3 = Nothing
                For Each postfix As Integer In Me.ControlPostFixList
                    ' Suffix 6 has no period date controls, so it is skipped; the other suffixes
                    ' come from ControlPostFixList.
                    If postfix = 6 Then
                        Continue For
                    End If
                    ' Finds the pair of date boxes by name inside the detail panel. For example,
                    ' suffix 3 gives txtJigyoNendoFrom3 and txtJigyoNendoTo3.
                    txtPeriodFrom = DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txtJigyoNendoFrom{0}", postfix)), JalnorexDateTimeEditor3)
                    txtPeriodTo = DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txtJigyoNendoTo{0}", postfix)), JalnorexDateTimeEditor3)
                    ' Old error marks on this pair are removed before it is checked again.
                    txtPeriodFrom.ClearError()
                    txtPeriodTo.ClearError()
                    ' Only "from" is empty while "to" is set, so "from" gets the error mark and
                    ' focus.
                    If txtPeriodFrom.DBValue Is DBNull.Value And txtPeriodTo.DBValue IsNot DBNull.Value Then
                        hasError = True
                        txtPeriodFrom.SetError()
                        firstErrorControl = txtPeriodFrom
                    ElseIf txtPeriodFrom.DBValue IsNot DBNull.Value And txtPeriodTo.DBValue Is DBNull.Value Then
                        hasError = True
                        txtPeriodTo.SetError()
                        firstErrorControl = txtPeriodTo
                    ElseIf txtPeriodFrom.DBValue IsNot DBNull.Value AndAlso txtPeriodTo.DBValue IsNot DBNull.Value AndAlso txtPeriodFrom.Value > txtPeriodTo.Value Then
                        hasError = True
                        txtPeriodFrom.SetError()
                        txtPeriodTo.SetError()
                        firstErrorControl = txtPeriodFrom
                    End If
                    ' Checking stops at the first bad pair: one date error message is shown and
                    ' focus moves to the marked control, so later pairs are not checked.
                    If hasError Then
                        UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                        firstErrorControl.Focus()
                        Exit For
                    End If
                Next postfix
            End If
        End If
        Return hasError
    End Function

    ''' <summary>
    ''' Saving the page copies the controls into the data set and recalculates through SetData. The
    ''' function's return value is left unset.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Me.SetData()
    End Function

#End Region

#Region " 内部メソッド "

    ''' <summary>
    ''' Sets the F5 caption and enabled state together. If the function bar control is absent,
    ''' nothing is done.
    ''' </summary>
    Private Sub SetEnabledUwagekiRendoFunctionButton(isEnabled As Boolean)
        If Me.UclBaseFunction IsNot Nothing Then
            If isEnabled Then
                ' The caption appears only while an overwritable control has focus; an empty
                ' string hides it again.
                Me.UclBaseFunction.F5KeyText = "上書切替"
            Else
                Me.UclBaseFunction.F5KeyText = String.Empty
            End If
            Me.UclBaseFunction.F5Enabled = isEnabled
        End If
    End Sub

    ''' <summary>
    ''' データ表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowData()
        Try
            ' While this flag is True, SetData exits at once and OverWriteCheckedChanged does
            ' nothing, so filling the controls cannot start a refresh loop.
            Me.IsSettingData = True
            Dim rowHeader As HtsB16x10Data.M_HtsB16x10Row
            Dim postFix As String
            '------------------------
            ' 明細データ
            '------------------------
            If Me.B16x10MeisaiDataSet.M_HtsB16x10Meisai.Rows.Count > 0 Then
                Dim rowMeisai As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow()
                Dim columnName As String
                Dim loopCount As Integer = 0
                postFix = String.Empty
                rowMeisai = Nothing

                ' DataMeisaiNaibuIDList and ControlPostFixList are parallel, matched by position.
                ' The detail ID at position n fills the controls whose names end in the suffix at
                ' position n.
                For Each meisaiId As Integer In DataMeisaiNaibuIDList
                    ' ポストフィックス作成
                    postFix = ControlPostFixList(loopCount).ToString
                    ' 行オブジェクト取得
                    rowMeisai = DirectCast(Me.B16x10MeisaiDataSet.M_HtsB16x10Meisai.Select(String.Format("MeisaiID = {0}", meisaiId)), HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow())
                    ' 日付系コントロール
                    For Each columnName In Me.TargetColumnNameBase4DateTimeEditor3
                        ' The date columns are filled for every suffix except 6, which has no date
                        ' controls.
                        If ControlPostFixList(loopCount) <> 6 Then
                            HtsCommon.SetNValue(DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txt{0}{1}", columnName, postFix)), JalnorexDateTimeEditor3), rowMeisai(0).Item(columnName))
                        End If
                    Next
                    ' 金額コントロール
                    For Each columnName In Me.TargetColumnNameBase4NumericEditor
                        ' Each control name is built as "txt" + column name + suffix. For example,
                        ' column TokiSonkinKeirigaku with suffix 2 gives txtTokiSonkinKeirigaku2.
                        ' A control missing from the panel makes the cast or the call fail.
                        HtsCommon.SetNValue(DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txt{0}{1}", columnName, postFix)), JalnorexNumericEditor), rowMeisai(0).Item(columnName))
                    Next
                    ' 入力項目コントロール
                    For Each columnName In Me.TargetColumnNameBase4ResultNumericEditor
                        ' Overwritable amounts also read the matching Boolean column named column
                        ' + "Kbn". That column sets the control's overwrite state before the value
                        ' is shown.
                        SetNValue(DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txt{0}{1}", columnName, postFix)), JalnorexResultNumericEditor), rowMeisai(0).Item(columnName), NullReplace.NBool(rowMeisai(0).Item(String.Format("{0}Kbn", columnName))))
                    Next
                    ' インデックス更新
                    loopCount += 1
                Next
            End If

            '------------------------
            ' ヘッダデータ
            '------------------------
            ' 行オブジェクト取得
            rowHeader = Me.B16x10DataSet.M_HtsB16x10.FindByJimushoIDNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID)
            ' 金額コントロール
            For Each control As JalnorexNumericEditor In Me.HeaderDataControls
                ' Each header control maps to the column whose name is the control name with "txt"
                ' removed. For example, txtKazeiUriageWariai reads KazeiUriageWariai. Replace
                ' removes every "txt" in the name, so header column names must not contain it.
                HtsCommon.SetNValue(control, rowHeader.Item(control.Name.Replace("txt", String.Empty)))
            Next
        Finally
            ' Reset in Finally so that events respond normally even if filling throws.
            Me.IsSettingData = False
        End Try
    End Sub

    ''' <summary>
    ''' データを取得しデータソースに反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' Returns without doing anything while ShowData is filling the controls, so values being
        ' loaded are never written back halfway through.
        If IsSettingData Then Exit Sub
        Dim postFix As String = String.Empty
        Dim targetNumericControl As JalnorexNumericEditor
        Dim loopCount As Integer = 0
        Dim targetResultNumericControl As JalnorexResultNumericEditor
        Dim rowHeader As HtsB16x10Data.M_HtsB16x10Row
        Dim rowMeisai As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow() = Nothing
        '------------------------
        ' 明細データ
        '------------------------
        targetNumericControl = Nothing
        targetResultNumericControl = Nothing
        ' 行オブジェクト取得
        For Each meisaiId As Integer In DataMeisaiNaibuIDList
            ' ポストフィックス作成
            postFix = Me.ControlPostFixList(loopCount).ToString
            ' Select returns an array, and only its first element is used. Each MeisaiID is
            ' expected to match exactly one row; an ID with no row makes rowMeisai(0) fail.
            rowMeisai = DirectCast(Me.B16x10MeisaiDataSet.M_HtsB16x10Meisai.Select(String.Format("MeisaiID = {0}", meisaiId)), HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow())
            ' 日付系コントロール
            For Each columnName As String In Me.TargetColumnNameBase4DateTimeEditor3
                ' Date columns are written for suffixes 1 to 5 only, which matches ShowData.
                If ControlPostFixList(loopCount) <> 6 Then
                    rowMeisai(0).Item(columnName) = HtsCommon.GetNValue(DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txt{0}{1}", columnName, postFix)), JalnorexDateTimeEditor3))
                End If
            Next
            ' 金額コントロール
            For Each columnName As String In Me.TargetColumnNameBase4NumericEditor
                targetNumericControl = DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txt{0}{1}", columnName, postFix)), JalnorexNumericEditor)
                ' Read-only amount controls show calculated values, so they are not written back.
                ' Calculate fills those columns instead.
                If Not targetNumericControl.ReadOnly Then
                    rowMeisai(0).Item(columnName) = HtsCommon.GetNValue(targetNumericControl)
                End If
            Next
            ' 入力項目コントロール
            For Each columnName As String In Me.TargetColumnNameBase4ResultNumericEditor
                targetResultNumericControl = DirectCast(UIUtil.FindControl(Me.pnlShisanSonkinSanyu, String.Format("txt{0}{1}", columnName, postFix)), JalnorexResultNumericEditor)
                ' The overwritable amount is stored along with its overwrite flag in the column +
                ' "Kbn" column. ShowData reads that flag back to restore the control state.
                rowMeisai(0).Item(columnName) = HtsCommon.GetNValue(targetResultNumericControl)
                rowMeisai(0).Item(String.Format("{0}Kbn", columnName)) = targetResultNumericControl.IsOverWrite
            Next
            ' インデックス更新
            loopCount += 1
        Next
        '------------------------
        ' ヘッダデータ
        '------------------------
        ' 行オブジェクト取得
        rowHeader = Me.B16x10DataSet.M_HtsB16x10.FindByJimushoIDNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID)
        ' 金額コントロール
        For Each control As JalnorexNumericEditor In Me.HeaderDataControls
            ' The header uses the same "txt"-stripped name mapping as ShowData, and writes every
            ' header control even if it is read-only.
            rowHeader.Item(control.Name.Replace("txt", String.Empty)) = HtsCommon.GetNValue(control)
        Next
        ' Recalculates after each save, so derived columns always match the values just entered.
        Calculate()
    End Sub

    ''' <summary>
    ''' 明細上書き可能コントロールに値を設定する処理
    ''' </summary>
    ''' <param name="targetControl">コントロール</param>
    ''' <param name="value">値</param>
    ''' <remarks></remarks>
    Private Sub SetNValue(targetControl As JalnorexResultNumericEditor, value As Object, isOverWrite As Boolean)
        ' The overwrite state is set before the value, so the control shows the value in the right
        ' mode. Callers keep IsSettingData True so the change event this may raise is ignored.
        targetControl.IsOverWrite = isOverWrite
        HtsCommon.SetNValue(targetControl, value)
    End Sub

    ''' <summary>
    ''' 算出処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Calculate()
        ' Converts the input data to the return data set, runs the form's calculation logic
        ' through the service gateway, and writes the results back into ResultData in place.
        HtsCommon.SetCalcData(New HtsB16x10CalcLogicGW().CalcControl(Me.UserContext, Me.HtsCommon.ToDataSetShinkokushoData(Me.ResultData)), Me.ResultData)
    End Sub

    ''' <summary>
    ''' 画面のリフレッシュ
    ''' 　算出後の状態に戻す
    ''' </summary>
    Private Sub RefreshControls()
        ' The order matters: SetData stores and recalculates, then ShowData puts the calculated
        ' values back into the controls. Reversing them would overwrite the user's edit with the
        ' old stored values.
        Me.SetData()
        Me.ShowData()
    End Sub

    ''' <summary>
    ''' 初期データの作成(1事業年度分)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateInitialiHtsB16x10MeisaiData(targetTable As HtsB16x10MeisaiData.M_HtsB16x10MeisaiDataTable)
        ' Removes all existing rows first, so the table ends up with exactly one row per detail
        ' ID.
        targetTable.Clear()
        ' Works on a clone so that Array.Reverse does not change the shared list, which ShowData
        ' and SetData rely on for matching IDs to suffixes by position.
        Dim targetDataMeisaiNaibuIDList As Integer() = DirectCast(Me.DataMeisaiNaibuIDList.Clone(), Integer())
        ' Rows are added in reverse list order; for example, IDs 1, 2, 3 are added as 3, 2, 1.
        ' Lookups go by MeisaiID, so the order does not affect which controls show which row.
        Array.Reverse(targetDataMeisaiNaibuIDList) : Dim newRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
        For Each MeisaiID As Integer In targetDataMeisaiNaibuIDList
            newRow = targetTable.NewM_HtsB16x10MeisaiRow
            newRow.JimushoID = Me.UserContext.JimushoID
            newRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
            ' The integer ID is stored through its string form, and later found by the "MeisaiID =
            ' n" filter in ShowData and SetData.
            newRow.MeisaiID = MeisaiID.ToString
            ' Every amount and date starts empty, and every overwrite flag starts False. The first
            ' display therefore shows calculated values and nothing in overwrite mode.
            newRow.SetKurinobeShohizegakuNull()
            newRow.SetJigyoNendoFromNull()
            newRow.SetJigyoNendoToNull()
            newRow.SetTokiSonkinSanyuGendogakuNull()
            newRow.TokiSonkinSanyuGendogakuKbn = False
            newRow.SetTokiSonkinKeirigakuNull()
            newRow.SetSashihikiSonkinSanyuFusokugakuNull()
            newRow.SashihikiSonkinSanyuFusokugakuKbn = False
            newRow.SetSashihikiSonkinSanyuChokagakuNull()
            newRow.SashihikiSonkinSanyuChokagakuKbn = False
            newRow.SetSonkinChokaZenkiKurikoshigakuNull()
            newRow.SetSonkinChokaNinyogakuNull()
            newRow.SonkinChokaNinyogakuKbn = False
            newRow.SetSonkinChokaYokukiKurikoshigakuNull()
            newRow.SonkinChokaYokukiKurikoshigakuKbn = False
            newRow.SetZenkiSonkinSanyuGakuNull()
            ' The row is added to the table here; it is not yet committed with AcceptChanges.
            targetTable.AddM_HtsB16x10MeisaiRow(newRow)
        Next
    End Sub

    ''' <summary>
    ''' フォーカスのある上書き可能コントロールを取得する
    ''' </summary>
    ''' <returns>上書き可能コントロール</returns>
    ''' <remarks></remarks>
    Private Function GetFocusedResultNumericControl() As JalnorexResultNumericEditor
        ' Checks the 30 overwritable controls in a fixed order and returns the first one that has
        ' focus.
        Dim targetControl As JalnorexResultNumericEditor = Nothing
        If txtTokiSonkinSanyuGendogaku1.Focused Then
            targetControl = txtTokiSonkinSanyuGendogaku1
        ElseIf txtTokiSonkinSanyuGendogaku2.Focused Then
            targetControl = txtTokiSonkinSanyuGendogaku2
        ElseIf txtTokiSonkinSanyuGendogaku3.Focused Then
            targetControl = txtTokiSonkinSanyuGendogaku3
        ElseIf txtTokiSonkinSanyuGendogaku4.Focused Then
            targetControl = txtTokiSonkinSanyuGendogaku4
        ElseIf txtTokiSonkinSanyuGendogaku5.Focused Then
            targetControl = txtTokiSonkinSanyuGendogaku5
        ElseIf txtTokiSonkinSanyuGendogaku6.Focused Then
            targetControl = txtTokiSonkinSanyuGendogaku6
        ElseIf txtSashihikiSonkinSanyuFusokugaku1.Focused Then
            targetControl = txtSashihikiSonkinSanyuFusokugaku1
        ElseIf txtSashihikiSonkinSanyuFusokugaku2.Focused Then
            targetControl = txtSashihikiSonkinSanyuFusokugaku2
        ElseIf txtSashihikiSonkinSanyuFusokugaku3.Focused Then
            targetControl = txtSashihikiSonkinSanyuFusokugaku3
        ElseIf txtSashihikiSonkinSanyuFusokugaku4.Focused Then
            targetControl = txtSashihikiSonkinSanyuFusokugaku4
        ElseIf txtSashihikiSonkinSanyuFusokugaku5.Focused Then
            targetControl = txtSashihikiSonkinSanyuFusokugaku5
        ElseIf txtSashihikiSonkinSanyuFusokugaku6.Focused Then
            targetControl = txtSashihikiSonkinSanyuFusokugaku6
        ElseIf txtSashihikiSonkinSanyuChokagaku1.Focused Then
            targetControl = txtSashihikiSonkinSanyuChokagaku1
        ElseIf txtSashihikiSonkinSanyuChokagaku2.Focused Then
            targetControl = txtSashihikiSonkinSanyuChokagaku2
        ElseIf txtSashihikiSonkinSanyuChokagaku3.Focused Then
            targetControl = txtSashihikiSonkinSanyuChokagaku3
        ElseIf txtSashihikiSonkinSanyuChokagaku4.Focused Then
            targetControl = txtSashihikiSonkinSanyuChokagaku4
        ElseIf txtSashihikiSonkinSanyuChokagaku5.Focused Then
            targetControl = txtSashihikiSonkinSanyuChokagaku5
        ElseIf txtSashihikiSonkinSanyuChokagaku6.Focused Then
            targetControl = txtSashihikiSonkinSanyuChokagaku6
        ElseIf txtSonkinChokaNinyogaku1.Focused Then
            targetControl = txtSonkinChokaNinyogaku1
        ElseIf txtSonkinChokaNinyogaku2.Focused Then
            targetControl = txtSonkinChokaNinyogaku2
        ElseIf txtSonkinChokaNinyogaku3.Focused Then
            targetControl = txtSonkinChokaNinyogaku3
        ElseIf txtSonkinChokaNinyogaku4.Focused Then
            targetControl = txtSonkinChokaNinyogaku4
        ElseIf txtSonkinChokaNinyogaku5.Focused Then
            targetControl = txtSonkinChokaNinyogaku5
        ElseIf txtSonkinChokaNinyogaku6.Focused Then
            targetControl = txtSonkinChokaNinyogaku6
        ElseIf txtSonkinChokaYokukiKurikoshigaku1.Focused Then
            targetControl = txtSonkinChokaYokukiKurikoshigaku1
        ElseIf txtSonkinChokaYokukiKurikoshigaku2.Focused Then
            targetControl = txtSonkinChokaYokukiKurikoshigaku2
        ElseIf txtSonkinChokaYokukiKurikoshigaku3.Focused Then
            targetControl = txtSonkinChokaYokukiKurikoshigaku3
        ElseIf txtSonkinChokaYokukiKurikoshigaku4.Focused Then
            targetControl = txtSonkinChokaYokukiKurikoshigaku4
        ElseIf txtSonkinChokaYokukiKurikoshigaku5.Focused Then
            targetControl = txtSonkinChokaYokukiKurikoshigaku5
        ElseIf txtSonkinChokaYokukiKurikoshigaku6.Focused Then
            targetControl = txtSonkinChokaYokukiKurikoshigaku6
        End If
        ' Returns Nothing when focus is outside these controls, and both callers check for that.
        Return targetControl
    End Function

#End Region

End Class

' Handles the page events and field validation for one tree page of the filing-input form, working
' on the shared input data exposed through ShinkokushoInputData. When the page gains focus,
' PageAfterSelect runs the full recalculation, calls UpdateZeiritsuChangeCheckData and fills the
' controls through SetData, but only if the page's own data collection has entries. Each numeric
' field's Validated handler, whether wired one by one or through the shared txtInput_Validated,
' calls CalcBeppyoHtsC06x04x03 only when that field's Modified flag is set, and then clears the
' flag. When focus leaves, PageBeforeSelect recalculates, saves through PageSave, disables F9 and
' asks the parent form to run CloseChildZeiritsuHyoji, in that order.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Partial Public Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

#Region "コントロール"

#End Region

#Region "プロパティ定義"

    ''' <summary>申告書個別データ</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast, not TryCast: if HtsData holds some other type, the property throws
            ' InvalidCastException. If HtsData is Nothing, the property yields Nothing, which
            ' PageSave checks for. Every access casts again, so nothing is cached here.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' ブロックにフォーカスが入った直後に呼ばれる処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' An exception from the recalculation or from filling the controls lands in the Catch, so
        ' SetF9KeyEnable is skipped whenever an earlier step throws.
        Try
            ' The guard is on this page's own collection. With a Count of 0, the full
            ' recalculation and the control refresh are skipped and the controls keep what they
            ' already showed, but F9 is still enabled below. With a Count of 1 or more, all three
            ' steps run.
            If 0 < Me.ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03.Count Then
                '計算処理
                Call Jalnorex.Pap05.Hts.UI2025.HtsCommon.CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)
                ' Runs after the full recalculation, so this data is built from freshly computed
                ' values rather than from the state before focus arrived.
                Call UpdateZeiritsuChangeCheckData()
                ' Comes last of the three steps, so the controls receive values produced by both
                ' preceding calls.
                Call SetData()
            End If
            ' Sits outside the Count guard, so F9 is enabled on every entry that does not throw.
            ' PageBeforeSelect disables it again on leave, which keeps the two calls paired for
            ' each visit.
            SetF9KeyEnable()
        Catch ex As Exception
            ' The exception is shown in a message box and not rethrown, so the caller of
            ' PageAfterSelect sees no exception.
            ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ブロックからフォーカスが出る直前に呼ばれる処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The steps keep a fixed order. The recalculation comes first so that PageSave stores
        ' computed results, then the save, then F9 is disabled, and last the parent form closes
        ' its child display.
        Try

            '計算処理
            Call CalcControlHtsC06x04x03()

            ' PageSave has its own Try, so a save failure is reported inside it and the remaining
            ' steps here still run.
            Call PageSave()
            SetF9KeyDisable()

            ' If ParentForm is not a frmHtsShinkokushoInput, the cast throws. If ParentForm is
            ' Nothing, the method call throws. Either way control reaches the Catch below after
            ' the save has already run.
            DirectCast(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)
        Catch ex As Exception
            ' Same reporting as in PageAfterSelect; nothing is rethrown to the caller.
            ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' データ保持用コントロール内の情報をDBに保存する（個別保存）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' When the cast property yields Nothing, GetData is not called and no message is
            ' shown.
            If ShinkokushoInputData Is Nothing Then

            Else
                ' All the work of the save is delegated to GetData; this method adds only the
                ' Nothing guard and the error reporting.
                Call GetData()

            End If

        Catch ex As Exception
            ' An exception from GetData, or from the property's cast, is reported here instead of
            ' propagating to PageBeforeSelect.
            ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region "部品イベント"

#Region "従業者計 製造等"

    ''' <summary>
    ''' Each field in this region follows one pattern: recalculate only on a real change, then clear
    ''' the change flag. Example: the user types into txtShuJugyoshaTotal and tabs through
    ''' txtJugyoshaTotal01 without typing. The first handler recalculates, and the second sees
    ''' Modified False and returns at once.
    ''' </summary>
    Private Sub txtShuJugyoshaTotal_Validated(sender As System.Object, e As System.EventArgs) Handles txtShuJugyoshaTotal.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtShuJugyoshaTotal.Modified Then Return

        ' Validated is raised only after Validating has not cancelled, so an input rejected during
        ' validation never reaches this recalculation.
        CalcBeppyoHtsC06x04x03()
        ' Cleared after the calculation, so focus passing back through this field later without an
        ' edit does not recalculate again. If the calculation throws, this line is not reached and
        ' the flag stays set, so the next Validated tries again.
        txtShuJugyoshaTotal.Modified = False
    End Sub

    ''' <summary>
    ''' txtJugyoshaTotal01 through txtJugyoshaTotal07 each have their own handler with the same
    ''' body. Each control keeps its own Modified flag, so one edit causes at most one
    ''' recalculation, on the Validated of the edited control.
    ''' </summary>
    Private Sub txtJugyoshaTotal01_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal01.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal01.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal01.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal02_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal02.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal02.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal02.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal03_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal03.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal03.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal03.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal04_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal04.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal04.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal04.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal05_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal05.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal05.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal05.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal06_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal06.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal06.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal06.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal07_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal07.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal07.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal07.Modified = False
    End Sub

    ''' <summary>
    ''' The Nengaku and Tsuki fields sit between the numbered totals but are handled the same way.
    ''' Their order in the file has no effect at run time; when the recalculation runs depends only
    ''' on which control loses focus.
    ''' </summary>
    Private Sub txtSpecialShuOverNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuOverNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialShuOverNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialShuOverNengaku.Modified = False
    End Sub

    ''' <summary>
    ''' txtTsuki08 and txtJugyoshaTotal08 are separate controls. Editing only txtTsuki08 leaves
    ''' txtJugyoshaTotal08's flag untouched, so tabbing through it causes no second recalculation.
    ''' </summary>
    Private Sub txtTsuki08_Validated(sender As System.Object, e As System.EventArgs) Handles txtTsuki08.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtTsuki08.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtTsuki08.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal08_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal08.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal08.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal08.Modified = False
    End Sub

    ''' <summary>
    ''' The Up and Down fields are independent controls with independent flags. Editing both before
    ''' leaving gives two recalculations, one for each Validated.
    ''' </summary>
    Private Sub txtSpecialShuOverTsukiUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuOverTsukiUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialShuOverTsukiUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialShuOverTsukiUp.Modified = False
    End Sub

    Private Sub txtSpecialShuOverTsukiDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuOverTsukiDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialShuOverTsukiDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialShuOverTsukiDown.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal09_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal09.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal09.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal09.Modified = False
    End Sub

    Private Sub txtSpecialShuUnderTsukiUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuUnderTsukiUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialShuUnderTsukiUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialShuUnderTsukiUp.Modified = False
    End Sub

    Private Sub txtSpecialShuUnderNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuUnderNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialShuUnderNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialShuUnderNengaku.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal10_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal10.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal10.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal10.Modified = False
    End Sub

    Private Sub txtSpecialShuUnderTsukiDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuUnderTsukiDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialShuUnderTsukiDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialShuUnderTsukiDown.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal11_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal11.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal11.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal11.Modified = False
    End Sub

    ''' <summary>
    ''' The Ju fields below add Ku inputs alongside the Tsuki and Nengaku ones, with the same
    ''' change-gated recalculation.
    ''' </summary>
    Private Sub txtSpecialJuOverTsukiUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuOverTsukiUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuOverTsukiUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuOverTsukiUp.Modified = False
    End Sub

    Private Sub txtSpecialJuOverKuUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuOverKuUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuOverKuUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuOverKuUp.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal12_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal12.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal12.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal12.Modified = False
    End Sub

    Private Sub txtSpecialJuOverNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuOverNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuOverNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuOverNengaku.Modified = False
    End Sub


    Private Sub txtSpecialJuOverTsukiDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuOverTsukiDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuOverTsukiDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuOverTsukiDown.Modified = False
    End Sub

    Private Sub txtSpecialJuOverKuDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuOverKuDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuOverKuDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuOverKuDown.Modified = False
    End Sub


    ''' <summary>
    ''' A handler exists only where a Handles clause names the control. A new field on this page
    ''' recalculates only once it has its own handler here or is added to the list on
    ''' txtInput_Validated.
    ''' </summary>
    Private Sub txtJugyoshaTotal13_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal13.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal13.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal13.Modified = False
    End Sub

    Private Sub txtSpecialJuUnderTsukiUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuUnderTsukiUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuUnderTsukiUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuUnderTsukiUp.Modified = False
    End Sub

    Private Sub txtSpecialJuUnderKuUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuUnderKuUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuUnderKuUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuUnderKuUp.Modified = False
    End Sub


    Private Sub txtJugyoshaTotal14_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal14.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal14.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal14.Modified = False
    End Sub

    Private Sub txtSpecialJuUnderNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuUnderNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuUnderNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuUnderNengaku.Modified = False
    End Sub

    Private Sub txtSpecialJuUnderTsukiDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuUnderTsukiDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuUnderTsukiDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuUnderTsukiDown.Modified = False
    End Sub

    Private Sub txtSpecialJuUnderKuDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialJuUnderKuDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtSpecialJuUnderKuDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtSpecialJuUnderKuDown.Modified = False
    End Sub


    ''' <summary>
    ''' Last handler of the first region. The regions only group the source and do not change how or
    ''' when any handler runs.
    ''' </summary>
    Private Sub txtJugyoshaTotal15_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal15.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal15.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal15.Modified = False
    End Sub

#End Region

#Region "従業者計 その他"

    ''' <summary>
    ''' The second region is wired exactly like the first: one handler per control, each calling the
    ''' same recalculation.
    ''' </summary>
    Private Sub txtJugyoshaTotal16_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal16.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal16.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal16.Modified = False
    End Sub

    Private Sub txtOtherDofukenNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherDofukenNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherDofukenNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherDofukenNengaku.Modified = False
    End Sub

    Private Sub txtOtherDofukenTsuki_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherDofukenTsuki.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherDofukenTsuki.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherDofukenTsuki.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal17_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal17.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal17.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal17.Modified = False
    End Sub

    ''' <summary>
    ''' The Other Over and Under fields mirror the Ju fields, with Tsuki, Ku and Nengaku inputs in
    ''' Up and Down pairs.
    ''' </summary>
    Private Sub txtOtherSpecialOverTsukiUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialOverTsukiUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialOverTsukiUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialOverTsukiUp.Modified = False
    End Sub

    Private Sub txtOtherSpecialOverKuUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialOverKuUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialOverKuUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialOverKuUp.Modified = False
    End Sub

    Private Sub txtOtherSpecialOverNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialOverNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialOverNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialOverNengaku.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal18_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal18.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal18.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal18.Modified = False
    End Sub

    Private Sub txtOtherSpecialOverTsukiDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialOverTsukiDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialOverTsukiDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialOverTsukiDown.Modified = False
    End Sub

    Private Sub txtOtherSpecialOverKuDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialOverKuDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialOverKuDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialOverKuDown.Modified = False
    End Sub
    Private Sub txtJugyoshaTotal19_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal19.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal19.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal19.Modified = False
    End Sub

    Private Sub txtOtherSpecialUnderTsukiUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialUnderTsukiUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialUnderTsukiUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialUnderTsukiUp.Modified = False
    End Sub

    Private Sub txtOtherSpecialUnderKuUp_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialUnderKuUp.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialUnderKuUp.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialUnderKuUp.Modified = False
    End Sub
    ''' <summary>
    ''' Like every single-field handler, this one has no Try. An exception from the recalculation
    ''' leaves the event handler uncaught here, unlike in the shared handler below.
    ''' </summary>
    Private Sub txtJugyoshaTotal20_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal20.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal20.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal20.Modified = False
    End Sub

    Private Sub txtOtherSpecialUnderNengaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialUnderNengaku.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialUnderNengaku.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialUnderNengaku.Modified = False
    End Sub

    Private Sub txtOtherSpecialUnderTsukiDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialUnderTsukiDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialUnderTsukiDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialUnderTsukiDown.Modified = False
    End Sub

    Private Sub txtOtherSpecialUnderKuDown_Validated(sender As System.Object, e As System.EventArgs) Handles txtOtherSpecialUnderKuDown.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtOtherSpecialUnderKuDown.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtOtherSpecialUnderKuDown.Modified = False
    End Sub
    ''' <summary>
    ''' txtJugyoshaTotal21 to txtJugyoshaTotal23 close the second region and follow the same body
    ''' with no other fields between them.
    ''' </summary>
    Private Sub txtJugyoshaTotal21_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal21.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal21.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal21.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal22_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal22.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal22.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal22.Modified = False
    End Sub

    Private Sub txtJugyoshaTotal23_Validated(sender As System.Object, e As System.EventArgs) Handles txtJugyoshaTotal23.Validated
        '値が変わっていなければ処理を抜ける
        If Not txtJugyoshaTotal23.Modified Then Return

        CalcBeppyoHtsC06x04x03()
        txtJugyoshaTotal23.Modified = False
    End Sub

    ''' <summary>
    ''' One handler serves all the listed Calc controls. Each must be a JalnorexResultNumericEditor,
    ''' or the cast below fails into the Catch.
    ''' </summary>
    Private Sub txtInput_Validated(sender As Object, e As System.EventArgs) Handles txtOtherSpecialUnderCalcDown.Validated,
                                                                                    txtOtherSpecialUnderCalcUp.Validated,
                                                                                    txtOtherSpecialOverCalcDown.Validated,
                                                                                    txtOtherSpecialOverCalcUp.Validated,
                                                                                    txtOtherDofukenCalc.Validated,
                                                                                    txtSpecialJuUnderCalcDown.Validated,
                                                                                    txtSpecialJuUnderCalcUp.Validated,
                                                                                    txtSpecialJuOverCalcDown.Validated,
                                                                                    txtSpecialJuOverCalcUp.Validated,
                                                                                    txtSpecialShuUnderCalcDown.Validated,
                                                                                    txtSpecialShuUnderCalcUp.Validated,
                                                                                    txtSpecialShuOverCalcDown.Validated,
                                                                                    txtSpecialShuOverCalcUp.Validated

        ' Unlike the single-field handlers, this one wraps its work in Try, so a failure in the
        ' cast or in the recalculation is reported here.
        Try

            ' The sender identifies which of the thirteen listed controls fired, so one body reads
            ' and clears the flag of that control only.
            Dim _ctl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)

            '値が変わっていなければ処理を抜ける
            If Not _ctl.Modified Then Return

            ' Same recalculation the single-field handlers call; this handler differs only in how
            ' it finds its control and in how it reports errors.
            CalcBeppyoHtsC06x04x03()
            ' If the recalculation throws, control jumps to the Catch before this line, so the
            ' flag stays set and the next Validated on that control retries.
            _ctl.Modified = False
        Catch ex As Exception
            ' The message is passed through HtsCommon.GetErrorMessage first, whereas the page
            ' events above pass ex.Message directly to ShowErrorMessage.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


#End Region

#Region "メソッド"

    ''' <summary>
    ''' データを設定する
    ''' </summary>
    Private Sub SetData()
        ' The flag is raised for the duration of SetDataC06x04x03 and lowered afterwards. There is
        ' no Finally, so an exception from SetDataC06x04x03 leaves it True and propagates to the
        ' Catch in PageAfterSelect.
        Me.IsSettingData = True
        SetDataC06x04x03()
        Me.IsSettingData = False
    End Sub

#End Region

End Class

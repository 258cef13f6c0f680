' Checks, saves and refreshes one input page of a tree-paged form, and reruns CalcBeppyoHtsB16x08
' when the user edits a field on it. When the user leaves the page, PageBeforeSelect calls
' PageCheck, then PageSave, and turns F9 off. When the user arrives, PageAfterSelect calls
' CalcHtsAllNoLimitCheck and SetData when rows exist, then moves focus and turns F9 back on.
' Numeric editors, the cboHasu combo and ten from/to date editors rerun the calculation when their
' Validated event fires. Thirty-six linked editors (six field groups with suffixes 1 to 6) appear
' in four handler lists: Enter and Leave switch the function-result state, F5 flips the focused
' editor's IsOverWrite, and a change of that flag recalculates when the editor is in the
' ResultNumeric state. Most handlers catch their own exceptions and pass them to ShowErrorMessage,
' while PageSave, SetData and the small helpers have no Try, so their exceptions land in the
' calling handler's catch.
Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Common
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Jalnorex.Pap05.Hts.Data.Common

Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

#Region "Property"
    ''' <summary>
    ''' Typed view of the base class's HtsData. The CType is checked at run time, so it yields
    ''' Nothing when HtsData is Nothing and throws InvalidCastException when HtsData holds a
    ''' different type.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "PageSelect"

    ''' <summary>
    ''' 別ページ選択時
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The success path has no Return statement, so after a save the function yields False. It
        ' yields True only when PageCheck returns True. An exception also ends in False, after the
        ' message is shown.
        Try
            ' When PageCheck returns True, the function stops here, so neither PageSave nor the F9
            ' change runs for that attempt.
            If Me.PageCheck = True Then
                Return True
            End If
            '保存なし
            Me.PageSave()

            ' PageSave's Boolean result is not examined. F9 is turned off only after the save, and
            ' within this file only PageAfterSelect turns it back on.
            Me.SetF9KeyDisable()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Function

    ''' <summary>
    ''' 別ページ選択後
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' The whole arrival sequence sits in one Try, so a failure at any step skips every later
        ' step, including the focus move and the F9 re-enable.
        Try

            ' Both the input data and its HtsB16x08Data must be non-Nothing. If either is Nothing,
            ' loading and the combo reset are skipped, but the focus and F9 steps below still run.
            If Not Me.ShinkokushoInputData Is Nothing AndAlso _
                Not Me.ShinkokushoInputData.HtsB16x08Data Is Nothing Then

                ' With one or more rows in M_HtsB16x08, CalcHtsAllNoLimitCheck runs over the whole
                ' input data before SetData fills the screen. With zero rows, only cboHasu
                ' changes. Example: Count = 0 takes the Else branch and sets SelectedIndex to 0.
                If 0 < Me.ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.Count Then
                    '申請書による計算処理
                    CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                    ' SetData runs after the calculation, so the screen is filled from the data as
                    ' that call leaves it. SetData raises IsSettingData around its own work.
                    Call Me.SetData(True)
                Else
                    ' An empty row list leaves every editor untouched and only puts the combo on
                    ' its first entry.
                    cboHasu.SelectedIndex = 0
                End If
            End If

            ' Focus goes to txtShutokuKagakuGokei6 on every arrival, whether or not rows were
            ' loaded, unless an earlier step in the Try threw.
            Me.txtShutokuKagakuGokei6.Select()

            ' Counterpart of SetF9KeyDisable in PageBeforeSelect. If anything above throws, this
            ' line is skipped and F9 stays disabled until the next successful arrival.
            Me.SetF9KeyEnable()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "PageContinue"
    ''' <summary>
    ''' Returns True when the base class check or any of the five date pair checks returns True.
    ''' Otherwise it falls through and returns False, and it also returns False after an exception
    ''' has been shown.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        Try

            'Mybase呼び出し
            If MyBase.PageCheck = True Then
                Return True
            End If

            ' The base check runs first and can end the method before any date pair is looked at.
            ' Worked example: if pair 3 returns True, the loop returns at i = 3, and pairs 4 and 5
            ' are never checked.
            For i As Integer = 1 To 5

                ' The Select maps the loop index to one txtJigyoNendo/txtRenketsuJigyoNendo pair
                ' with the same suffix. Adding a sixth pair needs both a higher loop bound and a
                ' new Case, or the new pair is silently skipped.
                Select Case i
                    Case 1
                        'ブランクまたはDate型に変換できない場合のチェック
                        If Me.CheckFromToInputDate(Me.txtJigyoNendo1, Me.txtRenketsuJigyoNendo1) = True Then
                            Return True
                        End If
                    Case 2
                        'ブランクまたはDate型に変換できない場合のチェック
                        If Me.CheckFromToInputDate(Me.txtJigyoNendo2, Me.txtRenketsuJigyoNendo2) = True Then
                            Return True
                        End If
                    Case 3
                        'ブランクまたはDate型に変換できない場合のチェック
                        If Me.CheckFromToInputDate(Me.txtJigyoNendo3, Me.txtRenketsuJigyoNendo3) = True Then
                            Return True
                        End If
                    Case 4
                        'ブランクまたはDate型に変換できない場合のチェック
                        If Me.CheckFromToInputDate(Me.txtJigyoNendo4, Me.txtRenketsuJigyoNendo4) = True Then
                            Return True
                        End If
                    Case 5
                        'ブランクまたはDate型に変換できない場合のチェック
                        If Me.CheckFromToInputDate(Me.txtJigyoNendo5, Me.txtRenketsuJigyoNendo5) = True Then
                            Return True
                        End If
                End Select
            Next

        Catch ex As Exception
            ' An exception makes PageCheck return False, so PageBeforeSelect goes on to PageSave
            ' after the message is shown.
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Function

    ''' <summary>
    ''' 現在値を保存
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        ' GetData always runs before CalcControlHtsB16x08, and the two are never called separately
        ' here. There is no Try, so an exception from either reaches the caller's catch. With no
        ' Return statement, the function always yields False.
        Me.GetData()

        Call CalcControlHtsB16x08()

    End Function
#End Region

#Region "Event"

    ''' <summary>
    ''' Recalculation runs only when cboHasu reports Modified, so leaving the combo without a change
    ''' does not rerun CalcBeppyoHtsB16x08.
    ''' </summary>
    Private Sub CalcCbo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHasu.Validated

        ' The Try keeps an exception from the calculation inside this handler: the user sees the
        ' message, and the Modified flag is left as it was.
        Try

            If Me.cboHasu.Modified = True Then

                '計算処理
                Me.CalcBeppyoHtsB16x08()

                ' Modified is cleared only after CalcBeppyoHtsB16x08 returns normally. If the
                ' calculation throws, this line is skipped, the flag stays True, and the next
                ' Validated tries again.
                Me.cboHasu.Modified = False

            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the combo and numeric handlers, this one has no Modified guard. Each Validated on any
    ''' of the ten date editors (JigyoNendo 1–5 and RenketsuJigyoNendo 1–5) reruns the calculation,
    ''' even when the value did not change.
    ''' </summary>
    Private Sub CalcNendo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     txtJigyoNendo1.Validated, txtRenketsuJigyoNendo1.Validated, _
     txtJigyoNendo2.Validated, txtRenketsuJigyoNendo2.Validated, _
     txtJigyoNendo3.Validated, txtRenketsuJigyoNendo3.Validated, _
     txtJigyoNendo4.Validated, txtRenketsuJigyoNendo4.Validated, _
     txtJigyoNendo5.Validated, txtRenketsuJigyoNendo5.Validated

        ' A failed calculation is only shown as a message. No flag is kept here, so the next
        ' validation of any date editor simply runs it again.
        Try

            Me.CalcBeppyoHtsB16x08()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' Every control added to this Handles list must be castable to JalnorexNumericEditor.
    ''' Otherwise the cast throws, and the error message is shown instead of a recalculation.
    ''' </summary>
    Private Sub Calc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                txtZenkiShokyakuGaku6.Validated, txtZenkiShokyakuGaku5.Validated, txtZenkiShokyakuGaku4.Validated, txtZenkiShokyakuGaku3.Validated, txtZenkiShokyakuGaku2.Validated, txtZenkiShokyakuGaku1.Validated, _
     txtZenkiShokyakuTuki6.Validated, txtZenkiShokyakuTuki5.Validated, txtZenkiShokyakuTuki4.Validated, txtZenkiShokyakuTuki3.Validated, txtZenkiShokyakuTuki2.Validated, txtZenkiShokyakuTuki1.Validated, _
     txtYokuKiKurikoshiGaku6.Validated, txtYokuKiKurikoshiGaku5.Validated, txtYokuKiKurikoshiGaku4.Validated, txtYokuKiKurikoshiGaku2.Validated, txtYokuKiKurikoshiGaku3.Validated, txtYokuKiKurikoshiGaku1.Validated, _
     txtTokiSonkinNinyoGaku6.Validated, txtTokiSonkinNinyoGaku5.Validated, txtTokiSonkinNinyoGaku4.Validated, txtTokiSonkinNinyoGaku2.Validated, txtTokiSonkinNinyoGaku3.Validated, txtTokiSonkinNinyoGaku1.Validated, _
    txtZenkiKurikoshi6.Validated, txtZenkiKurikoshi5.Validated, txtZenkiKurikoshi4.Validated, txtZenkiKurikoshi3.Validated, txtZenkiKurikoshi2.Validated, txtZenkiKurikoshi1.Validated, _
    txtSonkinSannyuGendoChokaGaku6.Validated, txtSonkinSannyuGendoChokaGaku5.Validated, txtSonkinSannyuGendoChokaGaku4.Validated, txtSonkinSannyuGendoChokaGaku2.Validated, txtSonkinSannyuGendoChokaGaku3.Validated, txtSonkinSannyuGendoChokaGaku1.Validated, _
    txtSonkinSannyuFusokuGaku6.Validated, txtSonkinSannyuFusokuGaku5.Validated, txtSonkinSannyuFusokuGaku4.Validated, txtSonkinSannyuFusokuGaku2.Validated, txtSonkinSannyuFusokuGaku3.Validated, txtSonkinSannyuFusokuGaku1.Validated, _
    txtTokibunSonkinSannyuGendo6.Validated, txtTokibunSonkinSannyuGendo5.Validated, txtTokibunSonkinSannyuGendo4.Validated, txtTokibunSonkinSannyuGendo2.Validated, txtTokibunSonkinSannyuGendo3.Validated, _
    txtTogetsuTukisu6.Validated, txtTogetsuTukisu5.Validated, txtTogetsuTukisu4.Validated, txtTogetsuTukisu2.Validated, txtTogetsuTukisu3.Validated, _
    txtTokibunSonkinSannyuGendo1.Validated, _
    txtTogetsuTukisu1.Validated, _
     txtShutokuKagakuGokei6.Validated, txtShutokuKagakuGokei5.Validated, txtShutokuKagakuGokei4.Validated, txtShutokuKagakuGokei3.Validated, txtShutokuKagakuGokei2.Validated, txtShutokuKagakuGokei1.Validated, _
    txtTokibunSonkinKeiriGaku6.Validated, txtTokibunSonkinKeiriGaku5.Validated, txtTokibunSonkinKeiriGaku4.Validated, txtTokibunSonkinKeiriGaku3.Validated, txtTokibunSonkinKeiriGaku2.Validated, txtTokibunSonkinKeiriGaku1.Validated

        Dim txtEditor As JalnorexNumericEditor

        Try

            ' The sender is cast to the base editor type because the list mixes
            ' JalnorexNumericEditor and JalnorexResultNumericEditor controls.
            txtEditor = CType(sender, JalnorexNumericEditor)

            ' Same guard as the combo handler: only an editor whose value was edited triggers
            ' CalcBeppyoHtsB16x08, and an unchanged editor that loses focus costs nothing.
            If txtEditor.Modified = True Then

                '計算処理
                Me.CalcBeppyoHtsB16x08()

                ' Cleared after a successful calculation. An exception skips this line, so
                ' Modified stays True and the next Validated on this editor retries.
                txtEditor.Modified = False

            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 連動項目のOverWriteがフォーカスを得るとき
    ''' （直接OverWrite操作した場合）
    ''' </summary>
    Private Sub Rendou_OverWriteCheckedChanged() _
        Handles _
        txtTogetsuTukisu1.OverWriteCheckedChanged, _
        txtTokibunSonkinSannyuGendo1.OverWriteCheckedChanged, _
        txtSonkinSannyuFusokuGaku1.OverWriteCheckedChanged, _
        txtSonkinSannyuGendoChokaGaku1.OverWriteCheckedChanged, _
        txtTokiSonkinNinyoGaku1.OverWriteCheckedChanged, _
        txtYokuKiKurikoshiGaku1.OverWriteCheckedChanged, _
        txtTogetsuTukisu2.OverWriteCheckedChanged, _
        txtTokibunSonkinSannyuGendo2.OverWriteCheckedChanged, _
        txtSonkinSannyuFusokuGaku2.OverWriteCheckedChanged, _
        txtSonkinSannyuGendoChokaGaku2.OverWriteCheckedChanged, _
        txtTokiSonkinNinyoGaku2.OverWriteCheckedChanged, _
        txtYokuKiKurikoshiGaku2.OverWriteCheckedChanged, _
        txtTogetsuTukisu3.OverWriteCheckedChanged, _
        txtTokibunSonkinSannyuGendo3.OverWriteCheckedChanged, _
        txtSonkinSannyuFusokuGaku3.OverWriteCheckedChanged, _
        txtSonkinSannyuGendoChokaGaku3.OverWriteCheckedChanged, _
        txtTokiSonkinNinyoGaku3.OverWriteCheckedChanged, _
        txtYokuKiKurikoshiGaku3.OverWriteCheckedChanged, _
        txtTogetsuTukisu4.OverWriteCheckedChanged, _
        txtTokibunSonkinSannyuGendo4.OverWriteCheckedChanged, _
        txtSonkinSannyuFusokuGaku4.OverWriteCheckedChanged, _
        txtSonkinSannyuGendoChokaGaku4.OverWriteCheckedChanged, _
        txtTokiSonkinNinyoGaku4.OverWriteCheckedChanged, _
        txtYokuKiKurikoshiGaku4.OverWriteCheckedChanged, _
        txtTogetsuTukisu5.OverWriteCheckedChanged, _
        txtTokibunSonkinSannyuGendo5.OverWriteCheckedChanged, _
        txtSonkinSannyuFusokuGaku5.OverWriteCheckedChanged, _
        txtSonkinSannyuGendoChokaGaku5.OverWriteCheckedChanged, _
        txtTokiSonkinNinyoGaku5.OverWriteCheckedChanged, _
        txtYokuKiKurikoshiGaku5.OverWriteCheckedChanged, _
        txtTogetsuTukisu6.OverWriteCheckedChanged, _
        txtTokibunSonkinSannyuGendo6.OverWriteCheckedChanged, _
        txtSonkinSannyuFusokuGaku6.OverWriteCheckedChanged, _
        txtSonkinSannyuGendoChokaGaku6.OverWriteCheckedChanged, _
        txtTokiSonkinNinyoGaku6.OverWriteCheckedChanged, _
        txtYokuKiKurikoshiGaku6.OverWriteCheckedChanged

        ' This handler receives no sender, so it identifies the editor whose flag changed by
        ' checking which linked editor has focus.
        Dim txtEditor As JalnorexResultNumericEditor

        Try

            ' Select Case True takes the first Case whose Focused is True, in the order written.
            ' If none of the 36 linked editors has focus, no Case matches and nothing is
            ' recalculated.
            Select Case True
                ' Each Case passes its own editor to CalcControlRendou. A new linked editor needs
                ' a Case here and in the F5 handler, plus entries in the Handles lists of this
                ' handler, Rendou_Enter and Rendou_Leave.
                Case Me.txtTogetsuTukisu1.Focused
                    txtEditor = Me.txtTogetsuTukisu1
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo1.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo1
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku1.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku1
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku1.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku1
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku1.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku1
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku1.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku1
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTogetsuTukisu2.Focused
                    txtEditor = Me.txtTogetsuTukisu2
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo2.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo2
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku2.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku2
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku2.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku2
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku2.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku2
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku2.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku2
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTogetsuTukisu3.Focused
                    txtEditor = Me.txtTogetsuTukisu3
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo3.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo3
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku3.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku3
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku3.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku3
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku3.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku3
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku3.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku3
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTogetsuTukisu4.Focused
                    txtEditor = Me.txtTogetsuTukisu4
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo4.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo4
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku4.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku4
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku4.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku4
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku4.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku4
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku4.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku4
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTogetsuTukisu5.Focused
                    txtEditor = Me.txtTogetsuTukisu5
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo5.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo5
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku5.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku5
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku5.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku5
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku5.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku5
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku5.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku5
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTogetsuTukisu6.Focused
                    txtEditor = Me.txtTogetsuTukisu6
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo6.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo6
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku6.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku6
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku6.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku6
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku6.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku6
                    Call Me.CalcControlRendou(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku6.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku6
                    Call Me.CalcControlRendou(txtEditor)
            End Select


        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' Recalculates only when UIUtil.GetResultTextState reports ResultNumeric for the given editor.
    ''' Any other state returned leaves the page values as they are. There is no Try, so errors go
    ''' to the calling handler.
    ''' </summary>
    Private Sub CalcControlRendou(ByVal txtEditor As JalnorexResultNumericEditor)

        If UIUtil.GetResultTextState(txtEditor) = UIUtil.TextState.ResultNumeric Then
            Me.CalcBeppyoHtsB16x08()
        End If
    End Sub

    ''' <summary>
    ''' 連動項目がフォーカスを得たとき
    ''' </summary>
    Private Sub Rendou_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles _
            txtTogetsuTukisu1.Enter, _
            txtTokibunSonkinSannyuGendo1.Enter, _
            txtSonkinSannyuFusokuGaku1.Enter, _
            txtSonkinSannyuGendoChokaGaku1.Enter, _
            txtTokiSonkinNinyoGaku1.Enter, _
            txtYokuKiKurikoshiGaku1.Enter, _
            txtTogetsuTukisu2.Enter, _
            txtTokibunSonkinSannyuGendo2.Enter, _
            txtSonkinSannyuFusokuGaku2.Enter, _
            txtSonkinSannyuGendoChokaGaku2.Enter, _
            txtTokiSonkinNinyoGaku2.Enter, _
            txtYokuKiKurikoshiGaku2.Enter, _
            txtTogetsuTukisu3.Enter, _
            txtTokibunSonkinSannyuGendo3.Enter, _
            txtSonkinSannyuFusokuGaku3.Enter, _
            txtSonkinSannyuGendoChokaGaku3.Enter, _
            txtTokiSonkinNinyoGaku3.Enter, _
            txtYokuKiKurikoshiGaku3.Enter, _
            txtTogetsuTukisu4.Enter, _
            txtTokibunSonkinSannyuGendo4.Enter, _
            txtSonkinSannyuFusokuGaku4.Enter, _
            txtSonkinSannyuGendoChokaGaku4.Enter, _
            txtTokiSonkinNinyoGaku4.Enter, _
            txtYokuKiKurikoshiGaku4.Enter, _
            txtTogetsuTukisu5.Enter, _
            txtTokibunSonkinSannyuGendo5.Enter, _
            txtSonkinSannyuFusokuGaku5.Enter, _
            txtSonkinSannyuGendoChokaGaku5.Enter, _
            txtTokiSonkinNinyoGaku5.Enter, _
            txtYokuKiKurikoshiGaku5.Enter, _
            txtTogetsuTukisu6.Enter, _
            txtTokibunSonkinSannyuGendo6.Enter, _
            txtSonkinSannyuFusokuGaku6.Enter, _
            txtSonkinSannyuGendoChokaGaku6.Enter, _
            txtTokiSonkinNinyoGaku6.Enter, _
            txtYokuKiKurikoshiGaku6.Enter

        ' Entering any linked editor calls EnabledFunctionResult, and Rendou_Leave undoes it with
        ' DisabledFunctionResult. The two Handles lists name the same 36 editors and must be kept
        ' in step.
        Me.EnabledFunctionResult()

    End Sub

    ''' <summary>
    ''' 連動項目がフォーカスを失ったとき
    ''' </summary>
    Private Sub Rendou_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles _
            txtTogetsuTukisu1.Leave, _
            txtTokibunSonkinSannyuGendo1.Leave, _
            txtSonkinSannyuFusokuGaku1.Leave, _
            txtSonkinSannyuGendoChokaGaku1.Leave, _
            txtTokiSonkinNinyoGaku1.Leave, _
            txtYokuKiKurikoshiGaku1.Leave, _
            txtTogetsuTukisu2.Leave, _
            txtTokibunSonkinSannyuGendo2.Leave, _
            txtSonkinSannyuFusokuGaku2.Leave, _
            txtSonkinSannyuGendoChokaGaku2.Leave, _
            txtTokiSonkinNinyoGaku2.Leave, _
            txtYokuKiKurikoshiGaku2.Leave, _
            txtTogetsuTukisu3.Leave, _
            txtTokibunSonkinSannyuGendo3.Leave, _
            txtSonkinSannyuFusokuGaku3.Leave, _
            txtSonkinSannyuGendoChokaGaku3.Leave, _
            txtTokiSonkinNinyoGaku3.Leave, _
            txtYokuKiKurikoshiGaku3.Leave, _
            txtTogetsuTukisu4.Leave, _
            txtTokibunSonkinSannyuGendo4.Leave, _
            txtSonkinSannyuFusokuGaku4.Leave, _
            txtSonkinSannyuGendoChokaGaku4.Leave, _
            txtTokiSonkinNinyoGaku4.Leave, _
            txtYokuKiKurikoshiGaku4.Leave, _
            txtTogetsuTukisu5.Leave, _
            txtTokibunSonkinSannyuGendo5.Leave, _
            txtSonkinSannyuFusokuGaku5.Leave, _
            txtSonkinSannyuGendoChokaGaku5.Leave, _
            txtTokiSonkinNinyoGaku5.Leave, _
            txtYokuKiKurikoshiGaku5.Leave, _
            txtTogetsuTukisu6.Leave, _
            txtTokibunSonkinSannyuGendo6.Leave, _
            txtSonkinSannyuFusokuGaku6.Leave, _
            txtSonkinSannyuGendoChokaGaku6.Leave, _
            txtTokiSonkinNinyoGaku6.Leave, _
            txtYokuKiKurikoshiGaku6.Leave

        ' Runs on every focus loss from a linked editor, without a Try, and reverses what
        ' Rendou_Enter set when focus arrived.
        Me.DisabledFunctionResult()

    End Sub
    ''' <summary>
    ''' F5押下時の処理
    ''' フォーカスがある連動項目のOverWriteを反転させる
    ''' </summary>
    Private Sub frmHtsB16x08_F5KeyDown() Handles Me.F5KeyDown

        Dim txtEditor As JalnorexResultNumericEditor

        Try

            ' F5Enabled is read first, so pressing F5 while the function controller reports it
            ' disabled returns at once and changes no editor.
            If Not Me.FunctionControler.F5Enabled Then
                Return
            End If

            ' Finds the focused linked editor the same way Rendou_OverWriteCheckedChanged does, by
            ' checking Focused in list order, and flips its IsOverWrite through ReverseOverWrite.
            Select Case True
                Case Me.txtTogetsuTukisu1.Focused
                    txtEditor = Me.txtTogetsuTukisu1
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo1.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo1
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku1.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku1
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku1.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku1
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku1.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku1
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku1.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku1
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTogetsuTukisu2.Focused
                    txtEditor = Me.txtTogetsuTukisu2
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo2.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo2
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku2.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku2
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku2.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku2
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku2.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku2
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku2.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku2
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTogetsuTukisu3.Focused
                    txtEditor = Me.txtTogetsuTukisu3
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo3.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo3
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku3.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku3
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku3.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku3
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku3.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku3
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku3.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku3
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTogetsuTukisu4.Focused
                    txtEditor = Me.txtTogetsuTukisu4
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo4.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo4
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku4.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku4
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku4.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku4
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku4.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku4
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku4.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku4
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTogetsuTukisu5.Focused
                    txtEditor = Me.txtTogetsuTukisu5
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo5.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo5
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku5.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku5
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku5.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku5
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku5.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku5
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku5.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku5
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTogetsuTukisu6.Focused
                    txtEditor = Me.txtTogetsuTukisu6
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokibunSonkinSannyuGendo6.Focused
                    txtEditor = Me.txtTokibunSonkinSannyuGendo6
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuFusokuGaku6.Focused
                    txtEditor = Me.txtSonkinSannyuFusokuGaku6
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtSonkinSannyuGendoChokaGaku6.Focused
                    txtEditor = Me.txtSonkinSannyuGendoChokaGaku6
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtTokiSonkinNinyoGaku6.Focused
                    txtEditor = Me.txtTokiSonkinNinyoGaku6
                    Call Me.ReverseOverWrite(txtEditor)
                Case Me.txtYokuKiKurikoshiGaku6.Focused
                    txtEditor = Me.txtYokuKiKurikoshiGaku6
                    Call Me.ReverseOverWrite(txtEditor)

                ' Reached when focus is on any control outside the 36 linked editors; F5 then has
                ' no effect.
                Case Else

            End Select


        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' OverWriteを反転
    ''' </summary>
    Private Sub ReverseOverWrite(ByVal txtEditor As JalnorexResultNumericEditor)

        ' Worked example: IsOverWrite True becomes False, and a second F5 on the same editor
        ' restores True.
        txtEditor.IsOverWrite = Not txtEditor.IsOverWrite

    End Sub

#End Region

    ''' <summary>
    ''' IsSettingData is True only while SetDataB16x08x runs. There is no Finally, so if
    ''' SetDataB16x08x throws, the reset line is not reached and the flag stays True, while the
    ''' exception goes to PageAfterSelect's catch.
    ''' </summary>
    Private Overloads Sub SetData(ByVal isPageSelect As Boolean)

        ' 画面設定中に設定
        Me.IsSettingData = True

        '申請書の内容を表示
        Me.SetDataB16x08x()

        ' 画面設定中を解除
        Me.IsSettingData = False

    End Sub

End Class

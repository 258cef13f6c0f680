' Runs one page of a tree-page form: it validates, saves and recalculates the page's data when the
' page is left, and recalculates and redisplays it when the page is shown. Leaving goes
' PageBeforeSelect, then PageCheck, which runs the base check and then checks six pairs of from/to
' date editors, then PageSave, which runs GetData and CalcControl. Arriving goes PageAfterSelect,
' which runs a full calculation on the shared input data and then SetData. The indexed read-only
' properties find each row's editors on pnlHtsB06x03 by name. F9 is turned off on leaving and on
' again after arriving, and four result editors turn F5 on only while they have focus.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "物件定義"

#Region "変数定義"
#End Region

#Region "コントロールテーブル定義"
#End Region

    ''' <summary>
    ''' Gives the base page's HtsData as the filing input data that the calculation on arrival works
    ''' on.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As Data2025.HtsShinkokushoInputData
        Get
            Return Me.HtsData
        End Get
    End Property

    ''' <summary>
    ''' The index is zero-based and the control name suffix is one-based, so index 0 finds
    ''' "txtJigyoNendoFrom1" and index 5 finds "txtJigyoNendoFrom6", the six editors PageCheck
    ''' lists.
    ''' </summary>
    Private ReadOnly Property txtJigyoNendoFrom(ByVal index As Integer) As Framework.UI.JalnorexDateTimeEditor3
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtJigyoNendoFrom" & (index + 1))
        End Get

    End Property

    ''' <summary>
    ''' Pairs with txtJigyoNendoFrom: the same index gives the end date of the same row.
    ''' </summary>
    Private ReadOnly Property txtJigyoNendoTo(ByVal index As Integer) As Framework.UI.JalnorexDateTimeEditor3
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtJigyoNendoTo" & (index + 1))
        End Get

    End Property

    ''' <summary>
    ''' This and the indexed properties below use the same index + 1 naming, so one index picks the
    ''' editors of one row across every amount column.
    ''' </summary>
    Private ReadOnly Property txtKokuzeiYoyugakuZenkikurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKokuzeiYoyugakuZenkikurikoshigaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtKokuzeiYoyugakuTokiShiyogaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKokuzeiYoyugakuTokiShiyogaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtKokuzeiYoyugakuYokukiKurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKokuzeiYoyugakuYokukiKurikoshigaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtDofukenYoyugakuZenkikurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtDofukenYoyugakuZenkikurikoshigaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtDofukenYoyugakuTokiShiyogaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtDofukenYoyugakuTokiShiyogaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtDofukenYoyugakuYokukiKurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtDofukenYoyugakuYokukiKurikoshigaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtShichosonYoyugakuZenkikurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtShichosonYoyugakuZenkikurikoshigaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtShichosonYoyugakuTokiShiyogaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtShichosonYoyugakuTokiShiyogaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtShichosonYoyugakuYokukiKurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtShichosonYoyugakuYokukiKurikoshigaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtKojoGendogakuOverZenkikurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKojoGendogakuOverZenkikurikoshigaku" & (index + 1))
        End Get

    End Property

    ''' <summary>
    ''' Follows the same naming rule as the other editors, though this row has one more amount
    ''' column than the tax-type columns above.
    ''' </summary>
    Private ReadOnly Property txtKojoGendogakuOverTokiShiyogakuSoto(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKojoGendogakuOverTokiShiyogakuSoto" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtKojoGendogakuOverTokiShiyogaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKojoGendogakuOverTokiShiyogaku" & (index + 1))
        End Get

    End Property

    Private ReadOnly Property txtKojoGendogakuOverYokukiKurikoshigaku(ByVal index As Integer) As Framework.UI.JalnorexNumericEditor
        Get
            Return UIUtil.FindControl(Me.pnlHtsB06x03, "txtKojoGendogakuOverYokukiKurikoshigaku" & (index + 1))
        End Get

    End Property

#End Region

    ''' <summary>
    ''' A True result keeps the user on this page.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' PageCheck returns True when a check fails, so the page is neither saved nor left.
            If Me.PageCheck = True Then
                Return True
            End If

            ' Saves before the move, so the data holds the edited values before another page reads
            ' it.
            Me.PageSave()

            ' Reached only when the checks passed and the save did not throw; F9 is turned on
            ' again in PageAfterSelect.
            SetF9KeyDisable()

        Catch ex As System.Exception
            ' An error here is shown to the user; the function then reaches its end and returns
            ' the default False.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("画面遷移時(前)にエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' Recalculates before SetData, so the editors show results that include changes made on other
    ''' pages.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            '計算実行
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

            ' Fills the editors from the recalculated data; it must follow the calculation, or old
            ' values would be shown.
            SetData()
            ' Puts the cursor in the first result editor, which also turns on the F5 toggle
            ' through its Enter handler.
            Me.txtKojoGendogakuHojinzei.Select()

            SetF9KeyEnable()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("画面遷移時(後)にエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any check fails; the base check runs first, and the date check runs only
    ''' when the base check passed.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        'ベースチェック実行
        If MyBase.PageCheck() = True Then
            ' Stops here so that the date check runs only on input that passed the base checks.
            Return True
        End If

        '期間関連チェック
        Dim txtJigyoNendoFrom() As Framework.UI.JalnorexDateTimeEditor3 = { _
                     txtJigyoNendoFrom1, _
                     txtJigyoNendoFrom2, _
                     txtJigyoNendoFrom3, _
                     txtJigyoNendoFrom4, _
                     txtJigyoNendoFrom5, _
                     txtJigyoNendoFrom6 _
                    }
        ' Lists the end-date editors in the same order as the start dates, so position n in both
        ' arrays is the same row.
        Dim txtJigyoNendoTo() As Framework.UI.JalnorexDateTimeEditor3 = { _
                     txtJigyoNendoTo1, _
                     txtJigyoNendoTo2, _
                     txtJigyoNendoTo3, _
                     txtJigyoNendoTo4, _
                     txtJigyoNendoTo5, _
                     txtJigyoNendoTo6 _
                    }

        ' The date check gets the start and end editors of all six rows at once, matched by array
        ' position.
        Return HtsCommon.DateCheck(Me.UserContext, txtJigyoNendoFrom, txtJigyoNendoTo)
    End Function

    ''' <summary>
    ''' Reads the editors into the data before CalcControl, so the calculation uses the values on
    ''' screen.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        '各TextBoxの値を取得
        GetData()

        '計算
        Me.CalcControl()

        ' Always False, so the save itself never stops a page change.
        Return False
    End Function

#Region "CalcDisplay"

#End Region

#Region "Event"

    ''' <summary>
    ''' While a result editor has focus, F5 is shown with the overwrite-toggle label and enabled.
    ''' </summary>
    Private Sub ResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojoGendogakuDofukenZei.Enter, _
                                                                                                       txtKojoGendogakuShichosonZei.Enter, _
                                                                                                       txtKojoGendogakuChihoHojinzei.Enter, _
                                                                                                       txtKojoGendogakuHojinzei.Enter

        ' The function-key bar may not exist, so the F5 change is made only when it does.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Undoes the Enter handler, so F5 stays off while focus is on any other control.
    ''' </summary>
    Private Sub ResultNumericEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojoGendogakuDofukenZei.Leave, _
                                                                                                       txtKojoGendogakuShichosonZei.Leave, _
                                                                                                       txtKojoGendogakuChihoHojinzei.Leave, _
                                                                                                       txtKojoGendogakuHojinzei.Leave

        If Not IsNothing(Me.UclBaseFunction) Then
            ' Clears the label as well as disabling the key, so no F5 text stays on screen after
            ' focus leaves.
            Me.UclBaseFunction.F5KeyText = String.Empty
            Me.UclBaseFunction.F5Enabled = False
        End If
    End Sub

#End Region

#Region "コントロールイベント"
#End Region

End Class

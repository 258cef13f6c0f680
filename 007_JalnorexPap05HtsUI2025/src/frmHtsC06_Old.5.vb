' Recalculates a tax form page whenever an amount field has been edited, fills reading (furigana)
' boxes for the name fields, and loads the page's data. Each validated handler calls
' CalcBeppyoHtsC06 only when the control's Modified flag is set, then clears that flag. The name
' fields share tmpFurigana: entering a name field empties it, the ResultString handlers append
' readings to it, and leaving the field copies it into the matching furigana box. SetData runs a
' fixed chain of loaders only when a prefecture is selected, with IsSettingData True throughout.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06_Old

    Inherits frmHtsTreePageBase

#Region "Private定数"
#End Region

#Region "プロパティ"
    Private Sub txtShotokuwariZeiritsu_Validated(sender As Object, e As EventArgs) Handles txtShotokuwariZeiritsu.Validated
        ' The calculation runs only for a real edit. Clearing Modified afterwards means a later
        ' validation with no new edit skips it.
        If txtShotokuwariZeiritsu.Modified Then
            CalcBeppyoHtsC06()
            txtShotokuwariZeiritsu.Modified = False
        End If
    End Sub

    Private Sub txtShunyuwariZeigaku_Validated(sender As Object, e As EventArgs) Handles txtShunyuwariZeigaku.Validated
        If txtShunyuwariZeigaku.Modified Then
            CalcBeppyoHtsC06()
            txtShunyuwariZeigaku.Modified = False
        End If
    End Sub

    Private Sub txtKanpuchukanNofuGaku_Validated(sender As Object, e As EventArgs) Handles txtKanpuchukanNofuGaku.Validated
        If txtKanpuchukanNofuGaku.Modified Then
            CalcBeppyoHtsC06()
            txtKanpuchukanNofuGaku.Modified = False
        End If
    End Sub

    '----------------------------------------------------------------------
    '    処理概要：[JalnorexNumericEditor]処理時の共通処理
    '----------------------------------------------------------------------
    Private Sub NumericEditor_Validated(sender As Object, e As EventArgs) Handles _
        txtJigyoTokuteiKifuKojoGaku.Validated,
        txtTokuteiKifuKojoGaku.Validated, txtForeignShotokuKojoGaku.Validated

        Try
            ' DirectCast throws if the sender is not a JalnorexNumericEditor. The Catch below
            ' shows that error, or any error from the calculation, in a message box instead of
            ' letting it escape the event.
            Dim numericEditor As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            If numericEditor.Modified Then
                CalcBeppyoHtsC06()
                numericEditor.Modified = False
            End If
            numericEditor = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    Private Sub txtString_Enter(sender As Object, e As EventArgs) _
    Handles txtHeadDaiName.Enter, txtHeadKeiriName.Enter, txtHeadHojin.Enter
        ' Each of the three name fields starts with an empty reading when it is entered, so text
        ' collected for one field does not carry into another.
        tmpFurigana = ""
    End Sub

    Private Sub HojinFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
        Handles HojinFurigana.ResultString
        ' The reading may arrive in several events, so each piece is appended rather than
        ' assigned. All three ResultString handlers write to the same tmpFurigana.
        tmpFurigana += e.ReadString
    End Sub
    Private Sub txtHeadHojin_Leave(sender As Object, e As EventArgs) _
        Handles txtHeadHojin.Leave
        If UIUtil.GetResultTextState(txtHeadHojinFuri) = UIUtil.TextState.Normal Then
            ' The collected reading is copied only into an empty box in Normal state, so a reading
            ' the user already entered stays unchanged.
            If txtHeadHojinFuri.Text = "" Then
                txtHeadHojinFuri.Text = tmpFurigana
            End If
        End If
    End Sub

    Private Sub DaihyoFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
        Handles DaihyoFurigana.ResultString
        tmpFurigana += e.ReadString
    End Sub
    Private Sub txtHeadDaiName_Leave(sender As Object, e As EventArgs) _
        Handles txtHeadDaiName.Leave
        If UIUtil.GetResultTextState(txtHeadDaiFuri) = UIUtil.TextState.Normal Then
            If txtHeadDaiFuri.Text = "" Then
                txtHeadDaiFuri.Text = tmpFurigana
            End If
        End If
    End Sub

    Private Sub KeiriSekininshaFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
        Handles KeiriSekininshaFurigana.ResultString
        tmpFurigana += e.ReadString
    End Sub
    Private Sub txtHeadKeiriName_Leave(sender As Object, e As EventArgs) _
        Handles txtHeadKeiriName.Leave
        If UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.Normal Then
            If txtKeiriSekininshaFurigana.Text = "" Then
                txtKeiriSekininshaFurigana.Text = tmpFurigana
            End If
        End If
    End Sub

#End Region

#Region "便1_法人(分離)画面"
    Private Sub SetData()
        ' IsSettingData stays True for the whole load and is set back to False at the end.
        IsSettingData = True
        ' SelectedIndex is -1 when no prefecture is chosen. In that case nothing is loaded and
        ' only the flag is toggled.
        If 0 <= cboToDoFuKen.SelectedIndex Then
            Dim strKaishanendo As String '開始年度
            strKaishanendo = GetJigyoshoInfoInfo()

            SetDataTodofukenZeiJimusho()

            SetResultNumericEditorTextStateC06()
            SetResultNumericEditorEnableC06()

            Dim blnIsSetC06 As Boolean
            ' The start year from GetJigyoshoInfoInfo feeds SetDataB06. Its Boolean result and the
            ' value from SetDataBasicInfo are then passed to SetDataChihoBasicInfo, so those calls
            ' must come first.
            blnIsSetC06 = SetDataB06(strKaishanendo)

            '基本情報画面のデータ設定
            Dim strKanren As String
            strKanren = SetDataBasicInfo()   '基本情報画面のデータ取得

            '地方税
            SetDataChihoBasicInfo(blnIsSetC06, strKanren)

            SetDataKomonsakiInfo()

            SetDataB010Common()

            SetDataB05x01()

            SetEnableB06()
        End If
        IsSettingData = False
    End Sub

#End Region
End Class

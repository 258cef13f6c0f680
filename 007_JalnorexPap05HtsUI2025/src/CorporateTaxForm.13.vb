' Implements part of a form page for a per-municipality tax return. It copies on-screen values
' into the ShinkokushoInputData tables, manages the F5 to F8 function keys, and recalculates
' through a calculation gateway when the user edits fields. Calculation follows one cycle: GetData
' moves the screen into the dataset, the gateway returns computed values, SetCalcData merges them
' back, and SetData refreshes the controls. The detail grid has eight screen rows tied to the
' municipality in nowShikutyouson. F5 follows focus: Enter turns it on and Leave turns it off, so
' it toggles a control's overwrite flag only while that control has focus.
Option Strict Off
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

#Region "Private Method(s)"

#Region "GetDataHtsJigyoshoInfoData"
    ''' <summary>
    ''' HtsJigyoshoInfoのデータを取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataHtsJigyoshoInfo()

        ' Single-row table pattern: if the table is empty, a new row is made and stamped with the
        ' office ID and internal ID from UserContext; otherwise row 0 is reused. The With block
        ' sets no fields, so the only effect of this method is that the table holds one row
        ' carrying the two IDs.
        Dim dataRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        ' Nothing between this check and the one below adds the row, so both checks give the same
        ' answer. A new row is added exactly once, after it has been filled, and an existing row 0
        ' is edited in place.
        If 0 = ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count Then
            dataRow = ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
            dataRow.JimushoID = UserContext.JimushoID
            dataRow.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            dataRow = ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Item(0)
        End If

        With dataRow
        End With

        If 0 = ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count Then
            ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(dataRow)
        End If

        dataRow = Nothing

    End Sub
#End Region

#Region "GetDataCmmKomonsakiKeiriTantoshaData"
    ''' <summary>
    ''' CmmKomonsakiKeiriTantoshaのデータを取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataCmmKomonsakiKeiriTantosha()
        Dim dataRow As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow

        If 0 = ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
            dataRow = ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow()
            dataRow.JimushoID = UserContext.JimushoID
            dataRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' A newly created row starts with KeiriTantoshaID 0. An existing row keeps whatever ID
            ' it already has.
            dataRow.KeiriTantoshaID = 0
        Else
            dataRow = ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Item(0)
        End If

        With dataRow
            ' Only the name from txtKeiriSekininshaName is copied into the row. Other columns of
            ' an existing row are left untouched.
            .NKeiriTantoshaName = HtsCommon.GetNValue(txtKeiriSekininshaName)
        End With

        If 0 = ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
            ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.AddM_CmmKomonsakiKeiriTantoshaRow(dataRow)
        End If

        dataRow = Nothing

    End Sub

#End Region

#Region "GetDataHtsB010CommonData"
    ''' <summary>
    ''' HtsB010Commonのデータを取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataHtsB010Common()

        Dim dataRow As HtsB010CommonData.M_HtsB010CommonRow

        If 0 = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            dataRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.NewM_HtsB010CommonRow()
            dataRow.JimushoID = UserContext.JimushoID
            dataRow.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            dataRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Item(0)
        End If

        With dataRow
            ' Both dates come straight from their editors on every call, so the row always mirrors
            ' the current screen.
            .NKessanKakuteiDate = HtsCommon.GetNValue(txtKessanKakuteiDate)
            .NZanyoZaisamBumpaiDate = HtsCommon.GetNValue(txtZanyoZaisamBumpaiDate)
        End With

        If 0 = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.AddM_HtsB010CommonRow(dataRow)
        End If

        dataRow = Nothing

    End Sub
#End Region

#Region "GetDataHtsC20JigyoshoMeisai"
    ''' <summary>
    ''' HtsC20JigyoshoMeisaiのデータを取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataHtsC20JigyoshoMeisai()
        ' Here i is both the count of matched rows and the zero-based screen row (0 to 7) written
        ' into the next match. The properties below map it to controls suffixed 1 to 8. Rows match
        ' when their trimmed ShikuchosonCode equals the trimmed current municipality code, taken
        ' in table order. Example: rows with codes A, B, A, A and current code A give screen rows
        ' 1, 2 and 3 to table rows 0, 2 and 3; screen rows 4 to 8 are not stored because only
        ' three A rows exist.
        Dim i As Integer = 0
        Dim meisaiRow As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim txt As JalnorexResultNumericEditor = Nothing
        Dim dataRow As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow
        For j = 0 To ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Count - 1
            If Trim(ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Item(j).ShikuchosonCode) = Trim(nowShikutyouson.Code) Then

                With ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Item(j)
                    .NKuName = HtsCommon.GetNValue(Me.txtKbn(i))
                    .NKuCode = HtsCommon.GetNValue(Me.txtKuCode(i))
                    .NTsuki = HtsCommon.GetNValue(Me.txtGetsusu(i))
                    .NJugyosha = HtsCommon.GetNValue(Me.txtJugyoinsu(i))
                    ' Keeping the editor in txt lets the same control supply both the amount and
                    ' its IsOverWrite flag, which is stored in NKintowariGakuKbn.
                    txt = Me.txtKintoWarigaku(i)
                    .NKintowariGaku = HtsCommon.GetNValue(txt)
                    .NKintowariGakuKbn = txt.IsOverWrite
                End With

                i += 1
                ' Stops after eight matches, since the screen has only eight detail rows. Any
                ' further rows for the same municipality are left unchanged.
                If i = 8 Then
                    Exit For
                End If
            End If
        Next
        txt = Nothing

        ' When no row exists yet for the current municipality, all eight screen rows are saved as
        ' new rows. They get MeisaiID 0 to 7 from meisaiRow, and each is stamped with the office
        ' ID, internal ID and municipality code.
        If i = 0 Then
            For k = 0 To 7
                dataRow = ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow()
                With dataRow
                    .NJimushoID = UserContext.JimushoID
                    .NNaibuID = UserContext.Komonsaki.NaibuID
                    .NShikuchosonCode = nowShikutyouson.Code
                    .NMeisaiID = meisaiRow
                    .NKuName = HtsCommon.GetNValue(Me.txtKbn(k))
                    .NKuCode = HtsCommon.GetNValue(Me.txtKuCode(k))
                    .NTsuki = HtsCommon.GetNValue(Me.txtGetsusu(k))
                    .NJugyosha = HtsCommon.GetNValue(Me.txtJugyoinsu(k))
                    txt = Me.txtKintoWarigaku(k)
                    .NKintowariGaku = HtsCommon.GetNValue(txt)
                    .NKintowariGakuKbn = txt.IsOverWrite
                End With
                ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.AddM_HtsC20JigyoshoMeisaiRow(dataRow)
                meisaiRow += 1
            Next
            txt = Nothing

            If 0 = ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Count Then
                ShinkokushoInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.AddM_HtsC20JigyoshoMeisaiRow(dataRow)
            End If
        End If

        dataRow = Nothing

    End Sub
#End Region

#Region "ファンクション使用可否"
    ''' <summary>
    ''' ファンクションの使用可否
    ''' </summary>
    Private Sub EnabledFunction()
        ' F6 and F8 are enabled whenever the function control exists. F7 is enabled only when the
        ' client's business year starts on or after the fixed cutoff date; otherwise its caption
        ' is cleared and it is disabled, which makes frmHtsC20_F7KeyDown return at once.
        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.F6KeyText = "税率表示"
            UclBaseFunction.F6Enabled = True
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                UclBaseFunction.F7KeyText = "所在地" & vbCrLf & "切替"
                UclBaseFunction.F7Enabled = True
            Else
                UclBaseFunction.F7KeyText = ""
                UclBaseFunction.F7Enabled = False
            End If
            UclBaseFunction.F8KeyText = "資本金" & vbCrLf & "等の額"
            UclBaseFunction.F8Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' ファンクションの使用不可
    ''' </summary>
    Private Sub DisabledFunction()
        ' Clears captions and disables F5 to F8. The F5 and F7 handlers check their Enabled flags,
        ' so those keys then do nothing.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
        End If
    End Sub
#End Region

#End Region

#Region "Control Event(s)"

#Region "上書きチェックボックス"

    ''' <summary>
    ''' 上書きチェックボックスï¿½??変更時の処ï¿½??
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKanyoZeirishi_OverWriteCheckedChanged() Handles txtKanyoZeirishi.OverWriteCheckedChanged, txtShozaiti1.OverWriteCheckedChanged, txtShozaiti2.OverWriteCheckedChanged, txtJugyoShumoku.OverWriteCheckedChanged, txtHojinFurigana.OverWriteCheckedChanged, txtHojinName.OverWriteCheckedChanged, txtDaihyoFrigana.OverWriteCheckedChanged, txtKeiriSekininshaFurigana.OverWriteCheckedChanged, txtKeiriSekininshaName.OverWriteCheckedChanged, txtKimatsuShihonto.OverWriteCheckedChanged, txtDaihyoName.OverWriteCheckedChanged, txtKazeiHyojunHojinzeigaku2_3.OverWriteCheckedChanged, txtSanteiKikanGetsusu3.OverWriteCheckedChanged, txtMeisho1.OverWriteCheckedChanged, txtJimuJigyoShozaiti1.OverWriteCheckedChanged, txtMeisho2.OverWriteCheckedChanged, txtJimuJigyoShozaiti2.OverWriteCheckedChanged, cboYokukiTyukanShinkokuYohi.OverWriteCheckedChanged, txtGinko.OverWriteCheckedChanged, txtShiten.OverWriteCheckedChanged, txtKouzaShurui.OverWriteCheckedChanged, txtKouzaBango.OverWriteCheckedChanged, txtNofuShityosonminzei.OverWriteCheckedChanged, txtKanpuSeikyuZeigaku.OverWriteCheckedChanged, txtGaikokuHojinzeiKojo.OverWriteCheckedChanged, txtJimushoName.OverWriteCheckedChanged, txtKintoWarigaku1.OverWriteCheckedChanged, txtKintoWarigaku2.OverWriteCheckedChanged, txtKintoWarigaku3.OverWriteCheckedChanged, txtKintoWarigaku4.OverWriteCheckedChanged, txtKintoWarigaku5.OverWriteCheckedChanged, txtKintoWarigaku6.OverWriteCheckedChanged, txtKintoWarigaku7.OverWriteCheckedChanged, txtKintoWarigaku8.OverWriteCheckedChanged, CorpTaxStandardAmount2Editor.OverWriteCheckedChanged, CorpTaxStandardAmount1Editor.OverWriteCheckedChanged, txtSanteiKikanGetsusu2.OverWriteCheckedChanged

        ' While IsSettingData is True the handler returns at once, so overwrite-state changes made
        ' while it is set never start a recalculation.
        If IsSettingData = True Then
            Exit Sub
        End If

        Try

            ' The handler takes no sender, so it decides by the focused control; F5 toggles the
            ' focused control, so the two agree. Editors of the three result types recalculate
            ' when their text state is Enabled, and txtKazeiHyojunHojinzeigaku2_3 recalculates in
            ' any state. The combo box recalculates only when its overwrite flag has just been
            ' turned off.
            If TypeOf Me.ActiveControl Is JalnorexResultTextEditor OrElse TypeOf Me.ActiveControl Is JalnorexResultNumericEditor OrElse TypeOf Me.ActiveControl Is JalnorexResultMultiLineTextBox Then
                If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Enabled Then
                    Call CalcBeppyoHtsC20()
                Else
                    If Me.ActiveControl Is txtKazeiHyojunHojinzeigaku2_3 Then
                        Call CalcBeppyoHtsC20()
                    End If
                End If
            Else
                If Me.ActiveControl Is cboYokukiTyukanShinkokuYohi AndAlso Not cboYokukiTyukanShinkokuYohi.IsOverWrite Then
                    Call CalcBeppyoHtsC20()
                End If
            End If

        Catch ex As Exception
            ' Errors are shown in a message box and not rethrown, so a failed recalculation leaves
            ' the form open with the dataset as it was at the failure.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "F5:ChangeOverWriteMode 上書き切替"
    ''' <summary>
    ''' F5:ChangeOverWriteMode 上書き切替
    ''' </summary>
    Private Sub frmHtsC20_F5KeyDown() Handles Me.F5KeyDown
        ' F5 is live only between a listed control's Enter and Leave, so this guard stops toggling
        ' when focus is elsewhere.
        If UclBaseFunction.F5Enabled = False Then
            Return
        End If
        With Me
            ' Select Case True runs the first Case whose expression is True, and each branch flips
            ' the overwrite flag of the control that has focus.
            Select Case True
                Case txtJimushoName.Focused
                    txtJimushoName.IsOverWrite = Not txtJimushoName.IsOverWrite

                Case txtKanyoZeirishi.Focused
                    txtKanyoZeirishi.IsOverWrite = Not txtKanyoZeirishi.IsOverWrite

                Case txtShozaiti1.Focused
                    txtShozaiti1.IsOverWrite = Not txtShozaiti1.IsOverWrite

                Case txtShozaiti2.Focused
                    txtShozaiti2.IsOverWrite = Not txtShozaiti2.IsOverWrite

                Case txtJugyoShumoku.Focused
                    txtJugyoShumoku.IsOverWrite = Not txtJugyoShumoku.IsOverWrite

                Case txtHojinFurigana.Focused
                    txtHojinFurigana.IsOverWrite = Not txtHojinFurigana.IsOverWrite

                Case txtHojinName.Focused
                    txtHojinName.IsOverWrite = Not txtHojinName.IsOverWrite

                Case txtDaihyoFrigana.Focused
                    txtDaihyoFrigana.IsOverWrite = Not txtDaihyoFrigana.IsOverWrite

                Case txtKeiriSekininshaFurigana.Focused
                    txtKeiriSekininshaFurigana.IsOverWrite = Not txtKeiriSekininshaFurigana.IsOverWrite

                Case txtKeiriSekininshaName.Focused
                    txtKeiriSekininshaName.IsOverWrite = Not txtKeiriSekininshaName.IsOverWrite

                Case txtKimatsuShihonto.Focused
                    txtKimatsuShihonto.IsOverWrite = Not txtKimatsuShihonto.IsOverWrite

                Case txtDaihyoName.Focused
                    txtDaihyoName.IsOverWrite = Not txtDaihyoName.IsOverWrite

                Case txtKazeiHyojunHojinzeigaku2_3.Focused
                    txtKazeiHyojunHojinzeigaku2_3.IsOverWrite = Not txtKazeiHyojunHojinzeigaku2_3.IsOverWrite

                Case txtSanteiKikanGetsusu3.Focused
                    txtSanteiKikanGetsusu3.IsOverWrite = Not txtSanteiKikanGetsusu3.IsOverWrite

                Case txtMeisho1.Focused
                    txtMeisho1.IsOverWrite = Not txtMeisho1.IsOverWrite

                Case txtJimuJigyoShozaiti1.Focused
                    txtJimuJigyoShozaiti1.IsOverWrite = Not txtJimuJigyoShozaiti1.IsOverWrite

                Case txtMeisho2.Focused
                    txtMeisho2.IsOverWrite = Not txtMeisho2.IsOverWrite

                Case txtJimuJigyoShozaiti2.Focused
                    txtJimuJigyoShozaiti2.IsOverWrite = Not txtJimuJigyoShozaiti2.IsOverWrite

                Case cboYokukiTyukanShinkokuYohi.Focused
                    cboYokukiTyukanShinkokuYohi.IsOverWrite = Not cboYokukiTyukanShinkokuYohi.IsOverWrite

                Case txtGinko.Focused
                    txtGinko.IsOverWrite = Not txtGinko.IsOverWrite

                Case txtShiten.Focused
                    txtShiten.IsOverWrite = Not txtShiten.IsOverWrite

                Case txtKouzaShurui.Focused
                    txtKouzaShurui.IsOverWrite = Not txtKouzaShurui.IsOverWrite

                Case txtKouzaBango.Focused
                    txtKouzaBango.IsOverWrite = Not txtKouzaBango.IsOverWrite

                Case Me.ActiveControl.Name Is txtTelNo1.Name
                    txtTelNo1.IsOverWrite = Not txtTelNo1.IsOverWrite

                Case Me.ActiveControl.Name Is txtTelNo2.Name
                    txtTelNo2.IsOverWrite = Not txtTelNo2.IsOverWrite

                Case txtNofuShityosonminzei.Focused
                    txtNofuShityosonminzei.IsOverWrite = Not txtNofuShityosonminzei.IsOverWrite

                Case txtKanpuSeikyuZeigaku.Focused
                    txtKanpuSeikyuZeigaku.IsOverWrite = Not txtKanpuSeikyuZeigaku.IsOverWrite

                Case txtGaikokuHojinzeiKojo.Focused
                    txtGaikokuHojinzeiKojo.IsOverWrite = Not txtGaikokuHojinzeiKojo.IsOverWrite

                ' Any other focused JalnorexResultNumericEditor is toggled here, such as
                ' txtKintoWarigaku1 to 8, which the detail code types that way. A focused control
                ' of any other type is ignored.
                Case Else
                    Dim txt As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
                    If txt IsNot Nothing Then
                        txt.IsOverWrite = Not txt.IsOverWrite
                    End If
            End Select
        End With
    End Sub

#End Region

#Region "コントロールのEnter、Leave"
    ''' <summary>
    ''' コントロールのEnter
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub txtKanyoZeirishi_Enter(ByVal sender As Object, ByVal e As System.EventArgs
                                       ) Handles CorpTaxStandardAmount2Editor.Enter _
                  , txtJimushoName.Enter, txtKanyoZeirishi.Enter, txtShozaiti1.Enter, txtShozaiti2.Enter _
                  , txtJugyoShumoku.Enter, txtHojinName.Enter, txtHojinFurigana.Enter,
                  txtDaihyoFrigana.Enter, txtKeiriSekininshaFurigana.Enter, txtKeiriSekininshaName.Enter, txtKimatsuShihonto.Enter, txtDaihyoName.Enter, txtKazeiHyojunHojinzeigaku2_3.Enter, CorpTaxStandardAmount1Editor.Enter, txtSanteiKikanGetsusu2.Enter, txtSanteiKikanGetsusu3.Enter, txtMeisho1.Enter, txtJimuJigyoShozaiti1.Enter, txtMeisho2.Enter, txtJimuJigyoShozaiti2.Enter, cboYokukiTyukanShinkokuYohi.Enter, txtGinko.Enter, txtShiten.Enter, txtKouzaShurui.Enter, txtKouzaBango.Enter, txtNofuShityosonminzei.Enter, txtKanpuSeikyuZeigaku.Enter, txtGaikokuHojinzeiKojo.Enter, txtTelNo1.Enter, txtTelNo2.Enter, txtKintoWarigaku1.Enter, txtKintoWarigaku2.Enter, txtKintoWarigaku3.Enter, txtKintoWarigaku4.Enter, txtKintoWarigaku5.Enter, txtKintoWarigaku6.Enter, txtKintoWarigaku7.Enter, txtKintoWarigaku8.Enter
        ' F5 is not enabled for txtTelNo1 when it is fully read-only. Because Leave of the
        ' previous control has already disabled F5, returning here keeps it off.
        If Me.ActiveControl Is txtTelNo1 AndAlso txtTelNo1.ReadOnlyAll Then
            Return
        End If
        ' For txtShozaiti2 with a municipality selected, F5 stays off when the business year
        ' starts on or after the cutoff date and the current detail row has equal branch and
        ' head-office address link flags.
        If Me.ActiveControl Is txtShozaiti2 AndAlso (0 <= Me.cboShichosonName.SelectedIndex) Then
            ' The detail row is fetched by nowShikutyouson.EditRow, the position of the current
            ' municipality in M_HtsC20Meisai.
            Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(nowShikutyouson.EditRow)
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo _
                 AndAlso (row.ShitenAddressJigyosyoRendo = row.HontenAddressJigyosyoRendo) Then
                Return
            End If
            row = Nothing
        End If

        With UclBaseFunction
            .F5KeyText = "上書切替"
            .F5Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' コントロールのLeave
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKanyoZeirishi_Leave(ByVal sender As Object, ByVal e As System.EventArgs
                                       ) Handles CorpTaxStandardAmount2Editor.Leave _
                  , txtJimushoName.Leave, txtKanyoZeirishi.Leave, txtShozaiti1.Leave, txtShozaiti2.Leave _
                  , txtJugyoShumoku.Leave, txtHojinName.Leave, txtHojinFurigana.Leave,
                  txtDaihyoFrigana.Leave, txtKeiriSekininshaFurigana.Leave, txtKeiriSekininshaName.Leave, txtKimatsuShihonto.Leave, txtDaihyoName.Leave, txtKazeiHyojunHojinzeigaku2_3.Leave, CorpTaxStandardAmount1Editor.Leave, txtSanteiKikanGetsusu2.Leave, txtSanteiKikanGetsusu3.Leave, txtMeisho1.Leave, txtJimuJigyoShozaiti1.Leave, txtMeisho2.Leave, txtJimuJigyoShozaiti2.Leave, cboYokukiTyukanShinkokuYohi.Leave, txtGinko.Leave, txtShiten.Leave, txtKouzaShurui.Leave, txtKouzaBango.Leave, txtNofuShityosonminzei.Leave, txtKanpuSeikyuZeigaku.Leave, txtGaikokuHojinzeiKojo.Leave, txtTelNo1.Leave, txtTelNo2.Leave, txtKintoWarigaku1.Leave, txtKintoWarigaku2.Leave, txtKintoWarigaku3.Leave, txtKintoWarigaku4.Leave, txtKintoWarigaku5.Leave, txtKintoWarigaku6.Leave, txtKintoWarigaku7.Leave, txtKintoWarigaku8.Leave

        ' Paired with the Enter handler, this keeps F5 enabled only while focus is inside one of
        ' these controls.
        With UclBaseFunction
            .F5KeyText = ""
            .F5Enabled = False
        End With

    End Sub

#End Region


#Region "ファンクションボタンの設定（税率引用ボタン）"
    ''' <summary>
    ''' Looks up the function control on the parent form by the name "uclBaseFunction" and enables
    ''' F6 with its caption. Any exception here is shown as a message.
    ''' </summary>
    Private Sub EstablishFunctionButtonRitsuInyo()
        Try
            'ファンクションの有効化
            Dim baseFunc As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            baseFunc.F6Enabled = True
            baseFunc.F6KeyText = "税率引用"
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Has no Try block, so an exception from the lookup or cast reaches the caller.
    ''' </summary>
    Private Sub CancellationFunctionButtonRitsuInyo()
        Dim baseFunc As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        'ファンクションの無効化
        With baseFunc
            .F6KeyText = ""
            .F6Enabled = False
        End With
    End Sub
    ''' <summary>
    ''' Builds the data holder for the rate display dialog. When the municipality code is null or
    ''' empty, only the dataset is passed.
    ''' </summary>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown
        Try

            Dim HtsChihozeiZeiritsuHyojiDataHolder As New HtsChihozeiZeiritsuHyojiDataHolder

            If Not String.IsNullOrEmpty(nowShikutyouson.Code) Then

                ' The prefecture code is the first two characters of the municipality code; for
                ' example, "012345" gives "01". A code shorter than two characters throws, and the
                ' Catch below shows the error.
                HtsChihozeiZeiritsuHyojiDataHolder.TodofukenCode = nowShikutyouson.Code.Substring(0, 2)


                HtsChihozeiZeiritsuHyojiDataHolder.TodofukenName = nowShikutyouson.KenName.TrimEnd()

                HtsChihozeiZeiritsuHyojiDataHolder.ShikuchosonName = nowShikutyouson.Name.TrimEnd()

                HtsChihozeiZeiritsuHyojiDataHolder.ShikuchosonCode = nowShikutyouson.Code

            End If

            HtsChihozeiZeiritsuHyojiDataHolder.ShinkokushoInputData = ShinkokushoInputData

            ' The cast assumes the parent is frmHtsShinkokushoInput; if it is not, the cast throws
            ' and the error is shown.
            Dim frmShinkoku As frmHtsShinkokushoInput = CType(Me.ParentForm, frmHtsShinkokushoInput)

            ' The type name of frmHtsC20RitsuHyoji tells the parent which dialog to open for this
            ' page.
            Dim frmChihoRitsu As Boolean = frmShinkoku.OpenChihozeiZeiritsuHyoji(GetType(frmHtsC20RitsuHyoji).Name, HtsChihozeiZeiritsuHyojiDataHolder)

            If frmChihoRitsu = False Then
                Return
            End If
        Catch ex As Exception
            Dim ErrMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "F7:OpenAddressSwitchEveryRestriction所在地切替"
    ''' <summary>
    ''' F7:OpenAddressSwitchEveryRestriction所在地切替
    ''' </summary>
    Private Sub frmHtsC20_F7KeyDown() Handles Me.F7KeyDown
        If UclBaseFunction.F7Enabled = False Then
            Return
        End If

        ' Validate commits the focused control's pending edit, which may trigger its Validated
        ' recalculation. GetData then copies the screen into the dataset, so the dialog sees
        ' current values.
        Me.Validate()
        Call GetData()

        Try

            ' Snapshots the address output category from row 0 of the basic-info table. If that
            ' table is empty, Item(0) throws and the error is shown.
            Dim beforeAddressOutputKbn As String = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn

            Using frmShozaichiKirikae As New frmHtsShozaichiKirikae

                frmShozaichiKirikae.HtsChihoBasicInfoData = ShinkokushoInputData.HtsChihoBasicInfoData

                Dim dlgResult As DialogResult = FormController.Instance.ShowDialog(frmShozaichiKirikae, TreeBase, Nothing)

                ' The page is refreshed only when the dialog returns OK and the category read back
                ' from ShinkokushoInputData has changed. Cancel, or OK with no change, leaves the
                ' screen as it is.
                If dlgResult = Windows.Forms.DialogResult.OK AndAlso beforeAddressOutputKbn <> ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn Then

                    'フォーカス移動
                    txtHojinFurigana.Focus()

                    'Visible/Enabled等の制御
                    Call SetVisible()

                    'SetData
                    Call SetData(False)
                End If
            End Using

        Catch ex As Exception
            Dim ErrMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "F8キー押下時の資本金等の額ボタン用処理"
    ''' <summary>
    ''' The holder and dialog are created before the Try block. The dialog receives the whole input
    ''' dataset through the holder.
    ''' </summary>
    Private Sub frmHtsC20_F8KeyDown() Handles Me.F8KeyDown

        Dim HtsShinkokushoInputDataHolder As New HtsShinkokushoInputDataHolder
        Dim frmShihon As New frmHtsChihoShihonkinto

        Try

            HtsShinkokushoInputDataHolder.ShinkokushoInputData = ShinkokushoInputData

            Dim dlgResult As DialogResult = FormController.Instance.ShowDialog(frmShihon, TreeBase, HtsShinkokushoInputDataHolder)
            ' On OK the screen is reloaded with SetData(True), so values changed in the dialog
            ' appear on this page.
            If dlgResult = Windows.Forms.DialogResult.OK Then
                SetData(True)
            End If

        Catch ex As Exception
            Dim ErrMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "金額（BaseJalnorexResultNumericEditor)のValidated時の処理"

    Private Sub txtInput_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs
                                          ) Handles _
            txtGetsusu1.Validated, txtJugyoinsu1.Validated, txtKintoWarigaku1.Validated _
          , txtGetsusu2.Validated, txtJugyoinsu2.Validated, txtKintoWarigaku2.Validated _
          , txtGetsusu3.Validated, txtJugyoinsu3.Validated, txtKintoWarigaku3.Validated _
          , txtGetsusu4.Validated, txtJugyoinsu4.Validated, txtKintoWarigaku4.Validated _
          , txtGetsusu5.Validated, txtJugyoinsu5.Validated, txtKintoWarigaku5.Validated _
          , txtGetsusu6.Validated, txtJugyoinsu6.Validated, txtKintoWarigaku6.Validated _
          , txtGetsusu7.Validated, txtJugyoinsu7.Validated, txtKintoWarigaku7.Validated _
          , txtGetsusu8.Validated, txtJugyoinsu8.Validated, txtKintoWarigaku8.Validated _
          , txtSanteiKikanGetsusu1.Validated, txtSanteiKikanGetsusu2.Validated, txtSanteiKikanGetsusu3.Validated, CorpTaxStandardAmount1Editor.Validated _
          , CorpTaxStandardAmount2Editor.Validated, txtKazeiHyojunHojinzeigaku2_3.Validated, txtSozeiHojinzeiWrigakuKojo.Validated _
          , txtNofuToukiHojinzeiWarigaku1.Validated, txtNofuToukiKintoWarigaku1.Validated, txtMikomiNofugaku.Validated _
          , txtNofuToukiHojinzeiWarigaku2.Validated, txtNofuToukiKintoWarigaku2.Validated, txtKasoKeiriHojinzeiKojo.Validated _
          , txtGaikokuHojinzeiKojo.Validated, txtNofuShityosonminzei.Validated, txtKanpuSeikyuZeigaku.Validated, txtKimatsuShihonto.Validated _
          , txtForeignShotokuKojoGaku.Validated, txtShichosonTokuteiKifuKojoGaku.Validated

        ' Recalculates only when the sender was edited, then clears Modified so that a later
        ' validation without edits does not recalculate again. If CalcBeppyoHtsC20 throws,
        ' Modified stays True and the next validation tries again. A sender that is not a
        ' JalnorexNumericEditor makes DirectCast throw, and the error is shown.
        Dim txt As JalnorexNumericEditor
        Try
            txt = DirectCast(sender, JalnorexNumericEditor)

            If txt.Modified Then
                Call CalcBeppyoHtsC20()
                txt.Modified = False
            End If

        Catch ex As Exception
            Dim ErrMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region "文字（BaseJalnorexResultTextEditor)のValidated時の処理"

    Private Sub TextEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs
                                       ) Handles _
                  txtKbn1.Validated _
                 , txtKbn2.Validated _
                 , txtKbn3.Validated _
                 , txtKbn4.Validated _
                 , txtKbn5.Validated _
                 , txtKbn6.Validated _
                 , txtKbn7.Validated _
                 , txtKbn8.Validated


        ' Same edit-then-reset rule as the numeric handler, applied to the eight category text
        ' editors of the detail grid.
        Dim txt As JalnorexTextEditor
        Try
            txt = DirectCast(sender, JalnorexTextEditor)

            If txt.Modified Then
                Call CalcBeppyoHtsC20()
                txt.Modified = False
            End If

        Catch ex As Exception
            Dim ErrMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

#Region "計算"

    ''' <summary>
    ''' 計算処理（全体）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsC20()

        ' WebServiceアクセス用オブジェクト
        Dim CalcLogicGw As New HtsC20CalcLogicGW

        ' 集計対象データセット（フレームワークパラメータ）
        Dim ds As New DataSet

        ' Unlike CalcBeppyoHtsC20, this neither calls GetData first nor SetData afterwards. The
        ' caller must copy the screen into the dataset beforehand and refresh the controls
        ' afterwards if needed. The dataset is converted by ToDataSetShinkokushoData, calculated
        ' by the gateway's CalcControl, and merged back by SetCalcData.
        ds = CType(CalcLogicGw.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)), DataSet)

        '計算内容を画面表示にセット
        Call HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        UpdateZeiritsuChangeCheckData()
        ds.Dispose()
        ds = Nothing
        CalcLogicGw = Nothing
    End Sub

    ''' <summary>
    ''' 計算処理（部分）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsC20()

        ' WebServiceアクセス用オブジェクト
        Dim CalcLogicGw As New HtsC20CalcLogicGW

        ' 集計対象データセット（フレームワークパラメータ）
        Dim ds As New DataSet

        ' The order matters: GetData must run first so the gateway sees the latest screen values.
        ' The results are then merged into the dataset and pushed back to the controls by
        ' SetData(False), and UpdateZeiritsuChangeCheckData runs last on the updated data.
        Call GetData()

        ds = CType(CalcLogicGw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)), DataSet)

        '計算内容を画面表示にセット
        Call HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        Call SetData(False)
        UpdateZeiritsuChangeCheckData()
        ds.Dispose()
        ds = Nothing
        CalcLogicGw = Nothing
    End Sub

#End Region
    ''' <summary>
    ''' ヘッダーのタブで移動する前に必要なチェックロジックがあれば実装する
    ''' </summary>
    ''' <returns>移動を中止する場合は、True</returns>
    Protected Overrides Function PageCheck() As Boolean

        Try
            ' Returns True to stop navigation. The base class check runs first, and its True
            ' result wins.
            If (MyBase.PageCheck) Then
                Return True
            End If

            '市町村名空白はエラー'
            If Me.cboShichosonName.Items.Count > 0 AndAlso Trim(Me.cboShichosonName.Text) = "" Then
                ' Blocks navigation when the municipality combo has items but its text is blank. A
                ' combo with no items passes this check.
                HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_ShichosonErr")
                Return True
            End If

            Return False

        Catch ex As Exception
            ' After the error is shown, the function ends without a Return, so it returns False
            ' and navigation proceeds.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function
#End Region

#Region "Property"
    ''' <summary>
    ''' Maps a zero-based row index to a control found by name in pnlHtsC20_4 with a one-based
    ''' suffix: index 0 gives "txtKbn1" and index 7 gives "txtKbn8". The lookup is repeated on every
    ''' access.
    ''' </summary>
    Private ReadOnly Property txtKbn(ByVal index As Integer) As JalnorexTextEditor
        Get
            Return CType(UIUtil.FindControl(pnlHtsC20_4, "txtKbn" & (index + 1)), JalnorexTextEditor)
        End Get
    End Property

    ''' <summary>
    ''' Same index-to-name mapping as txtKbn, for the area code editors "txtKuCode1" to
    ''' "txtKuCode8".
    ''' </summary>
    Private ReadOnly Property txtKuCode(ByVal index As Integer) As JalnorexTextEditor
        Get
            Return CType(UIUtil.FindControl(pnlHtsC20_4, "txtKuCode" & (index + 1)), JalnorexTextEditor)
        End Get
    End Property

    ''' <summary>
    ''' Same mapping for the month-count editors "txtGetsusu1" to "txtGetsusu8", typed as numeric
    ''' editors.
    ''' </summary>
    Private ReadOnly Property txtGetsusu(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlHtsC20_4, "txtGetsusu" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property
#End Region
End Class

' Reacts to edits, focus changes and keys on one tax-return input page, and sets up its
' submission-destination guide and its address and phone controls. Validated handlers recalculate
' through CalcClass only after a municipality has been chosen. The e-filing destination flow runs
' in order: entering the guide text builds the guide data, which may pick the single destination
' on its own or open the guide. Closing the guide stores the chosen name and codes in
' selectedTeishutsusaki. ProcessDialogKey sends Enter and Tab to the guide observer while the
' guide's target control is active. SetVisible and SetF7KeyEnable both check the fiscal-year start
' against the same fixed cutoff date, so they must be kept in step.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Gcc = GrapeCity.Win.Input
Imports WkC = GrapeCity.Win.BaseGrid

Imports WkB = GrapeCity.Win.WorkBook
Imports Infragistics.Win

''' <summary>
'''  別表二十の三画面
''' </summary>
Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase


    ''' <summary>
    ''' Type of the selectedTeishutsusaki field, which EltaxTeishutsusakiGuide_GuideClose fills from
    ''' the guide row: Code goes to chihoKokyoCode and NarrowCode goes to zeimuJimushoCode.
    ''' </summary>
    Private Structure teishutsusakiType
        Dim chihoKokyoCode As String
        Dim zeimuJimushoCode As String
    End Structure

#Region "編集系イベント"
    ''' <summary>
    ''' TextEditor_Validatedイベント
    ''' </summary>
    ''' <param name="sender">s</param>
    ''' <param name="e">e</param>
    Private Sub TextEditor_Validated(sender As Object, e As EventArgs) Handles txtshiteiKumei1.Validated,
                                                                            txtshiteiKumei2.Validated,
                                                                            txtshiteiKumei3.Validated,
                                                                            txtshiteiKumei4.Validated,
                                                                            txtshiteiKumei5.Validated,
                                                                            txtshiteiKumei6.Validated,
                                                                            txtshiteiKumei7.Validated,
                                                                            txtshiteiKumei8.Validated

        Try

            Dim obj As JalnorexTextEditor = DirectCast(sender, JalnorexTextEditor) 'テキストボックス

            ' Modified is true only after the user has edited the text, so merely tabbing through
            ' a box does not trigger a recalculation.
            If obj.Modified Then

                ' With no municipality selected there is nothing to calculate against. Leaving
                ' here also skips the reset of Modified below, so the flag stays set and the next
                ' validation tries again.
                If cboShikuTyoson.SelectedIndex = -1 Then
                    Exit Sub
                End If


                CalcClass(True) '別表に値をセットする

            End If

            ' Clearing the flag means a later Validated with no new edit does not recalculate.
            obj.Modified = False

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex))
        End Try

    End Sub


    ''' <summary>
    ''' Enabled = True のテキストでフォーカスが外れた場合の処理
    ''' </summary>
    ''' <param name="sender">イベントの引数</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub DateLeave(sender As Object, e As EventArgs) Handles txtZenJigyoNendoFrom.Validated,
                                                                    txtZenJigyoNendoTo.Validated
        Try

            ' Unlike TextEditor_Validated, this handler does not check Modified, so each
            ' validation of either period date recalculates once a municipality is chosen.
            If cboShikuTyoson.SelectedIndex = -1 Then
                Exit Sub
            End If

            CalcClass(True)

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex))
        End Try

    End Sub

    ''' <summary>
    ''' TEL番号の文字列が空かどうかを判定する
    ''' </summary>
    ''' <returns>判定結果(true=空ではない)</returns>
    Private Function IsBlankString(ByVal stringData As String) As Boolean
        ' Returns True only when the string has content; both Nothing and "" give False.
        If stringData Is Nothing OrElse stringData = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' TEL項目の出力書式変換処理(【】で囲った箇所は半角スペース)
    ''' </summary>
    ''' <param name="tel">変換前値</param>
    ''' <returns>変換後値</returns>
    ''' <remarks>
    ''' 変換後の形式はこんな感じ
    ''' 【受】…2桁
    ''' 【　】…1桁
    ''' 空文字…0桁
    '''
    ''' 【【【】【】】】-【【】【】】【】-【【】【】】【】
    ''' </remarks>
    Public Function FormatTel(ByVal tel As String) As String
        Dim wkArray As String()
        Dim sRet As String

        ' The input must contain at least two hyphens, because the second and third split elements
        ' are indexed directly.
        Dim delim As String = "-"
        Dim delims As Char() = delim.ToCharArray
        wkArray = tel.Split(delims)

        ' The first group is right-padded to five characters, and the second and third groups to
        ' four, so the result keeps the hyphens in fixed columns. For example, "03-1234-5678"
        ' gives "03" plus three spaces, then "-1234-5678", 15 characters in all.
        Select Case wkArray(0).Length
            Case 5
                sRet &= wkArray(0)
            Case 4
                sRet &= wkArray(0)
                sRet &= " "
            Case 3
                sRet &= wkArray(0)
                sRet &= "  "
            Case 2
                sRet &= wkArray(0)
                sRet &= "   "
            Case 1
                sRet &= wkArray(0)
                sRet &= "    "
            Case 0
                ' An empty group still takes its full width in spaces, so "--" yields five spaces,
                ' a hyphen, four spaces, a hyphen and four spaces.
                sRet &= "     "
        End Select

        sRet &= "-"

        Select Case wkArray(1).Length
            Case 4
                sRet &= wkArray(1)
            Case 3
                sRet &= wkArray(1)
                sRet &= " "
            Case 2
                sRet &= wkArray(1)
                sRet &= "  "
            Case 1
                sRet &= wkArray(1)
                sRet &= "   "
            Case 0
                sRet &= "    "
        End Select

        sRet &= "-"

        Select Case wkArray(2).Length
            Case 4
                sRet &= wkArray(2)
            Case 3
                sRet &= wkArray(2)
                sRet &= " "
            Case 2
                sRet &= wkArray(2)
                sRet &= "  "
            Case 1
                sRet &= wkArray(2)
                sRet &= "   "
            Case 0
                sRet &= "    "
        End Select

        Return sRet

    End Function


#End Region


    Private Sub cboTeishutsusakiName_Enter(sender As Object, e As EventArgs) Handles cboTeishutsusakiName.Enter

        Try

            ' Opens the list as soon as the combo gets focus, so the user can pick without
            ' pressing a key.
            Me.cboTeishutsusakiName.DroppedDown = True

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex))
        End Try

    End Sub

    ''' <summary>eLTAX提出先ガイドテキスト >Enter</summary>
    Private Sub txtEltaxTeishutsusakiGuide_Enter(sender As Object, e As EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter

        Try
            SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex))
        End Try

    End Sub

    Private Sub EltaxTeishutsusakiGuide_GuideClose(SelectData As JalnorexGuide.GuideRowData, IsOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose
        Dim gr As HtsGuideObserver.GuideResult
        Try
            gr = guiTeishutsusakiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            '値のクリア 
            guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            txtEltaxTeishutsusakiGuide.Text = String.Empty

            'ガイドで取得したデータを設定する
            If gr.NameSelected Then
                txtEltaxTeishutsusaki.Text = SelectData.Name
                'フィールド変数値の入替
                selectedTeishutsusaki.chihoKokyoCode = SelectData.Code
                selectedTeishutsusaki.zeimuJimushoCode = SelectData.NarrowCode
            End If

            'フォーカス設定
            Select Case gr.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    '前の項目へ
                    Me.SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True)
                Case HtsGuideObserver.FocusMethod.NameControl,
                     HtsGuideObserver.FocusMethod.NextControl
                    '次の項目
                    With txtSeiriNo
                        .Focus()
                        .SelectAll()
                    End With
                Case HtsGuideObserver.FocusMethod.MouseClick
                    '処理を行わない
            End Select

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex))
        End Try

    End Sub

    Private Sub SetEltaxTeishutsusakiGuideData()

        Dim ds As New GuideResultData

        ' The guide rows are built from the taxpayer tax-item info, the tax-office data, the tax
        ' type and the selected prefecture code.
        ds.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(
                                                HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo,
                                                HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData,
                                                ZeimokuKbn, selectedTodoufukenCode)

        ' Item(0) is read directly, so the advisor info must hold at least one row. A blank user
        ' ID skips the auto-selection and always opens the guide.
        If Not Trim(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).RiyoshaID) = "" Then
            'e-tax連携
            '初回確認メッセージ
            'e-tax連携管理マスタの電子提出データの有無
            If ds.GuideView.Tables(0).Rows.Count = 1 Then
                ''どちらかの１つテーブルの提出データが１件なら自動選択
                '初回確認メッセージ表示「申告書の提出先情報の初期値とe-Tax提出先が選択されています。」
                ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki")

                '次の項目
                With txtSeiriNo
                    .Focus()
                    .SelectAll()
                End With
                Exit Sub
            End If
        End If

        '提出先ガイド表示
        guiTeishutsusakiObserver.ShowGuide(ds)

    End Sub

    ''' <summary>
    ''' ListBox 用
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean

        ' Special handling applies only while the guide's target control has focus; any other
        ' control gets the base dialog-key processing.
        If Me.guiEltaxTeishutsusaki IsNot Nothing AndAlso
           Me.guiEltaxTeishutsusaki.TargetControl IsNot Nothing AndAlso
           Me.guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then

            If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
                '保存処理＆次コンボ post
                guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)

            ElseIf keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = (Keys.Shift Or Keys.Tab) Then
                '保存処理＆前コンボ post
                guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
            End If

            ' Returning False without calling the base method stops the form's default Tab/Enter
            ' focus movement, so the observer's notification decides where focus goes. Other keys
            ' also bypass the base handling here.
            Return False

        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function

#Region "サブルーチン"

    Private Sub UpdateZeiritsuChangeCheckData()
        ' ParentForm must be a frmHtsShinkokushoYoteiInput; otherwise the CType conversion throws.
        ' The argument 1 is passed through as given.
        CType(ParentForm, frmHtsShinkokushoYoteiInput).BackupC20x03Data(1)
    End Sub

    ''' <summary>
    ''' 項目の制御を行うサブルーチン
    ''' </summary>
    Private Sub SetEnabled()
        ' These three labels are always disabled, whatever the data.
        SetEnable(lblZeigakuKoujoKasangaku, False)
        SetEnable(lblNoZeigakuKoujoKasangaku, False)
        SetEnable(lblTsusanOyaHojinJigyoNendoKikan, False)
    End Sub

    ''' <summary>
    ''' コントロールの表示制御で、法人納税地入力の切替ボタンと表示切替用のｎ行目に表示しないテキストボックスを表示切替
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisible()
        ' The compact layout applies only when the advisor's fiscal year starts on or after the
        ' fixed cutoff date and the first local basic-info row has AddressOutputKbn "0". Checking
        ' Count first keeps row 0 from being read when there are no rows.
        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
            If 0 < HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count AndAlso HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                btnShozichiTeisei.Visible = True 'ボタン表示切替
                txtHojinNozeichiAddress2.Visible = True '表示切替用のn行目に表示しないテキストボックス（住所）
                txtShozaichi1.Visible = False
                txtShozaichi2.Visible = False
                ' In the compact layout the phone box is made fully read-only but stays in the tab
                ' order.
                txtTelNo.ReadOnlyAll = True 'タブストップさせるために必要
            Else
                btnShozichiTeisei.Visible = False
                txtHojinNozeichiAddress2.Visible = False
                txtShozaichi1.Visible = True
                txtShozaichi2.Visible = True
                txtTelNo.ReadOnlyAll = False
                ' The two fallback branches set the same state: editable location lines and an
                ' editable phone box in overwrite mode.
                txtTelNo.UseOverWrite = True
            End If
        Else
            btnShozichiTeisei.Visible = False
            txtHojinNozeichiAddress2.Visible = False
            txtShozaichi1.Visible = True
            txtShozaichi2.Visible = True
            txtTelNo.ReadOnlyAll = False
            txtTelNo.UseOverWrite = True
        End If

    End Sub

    ''' <summary>
    ''' 所在地切替ボタンクリック時
    ''' </summary>
    Private Sub btnShozichiTeisei_Click() Handles btnShozichiTeisei.Click
        Try
            ' Saving the page first puts the current edits into the shared data objects before the
            ' dialog receives them.
            PageSave()

            'ダイアログの生成と入力コンテキストの設定
            Using F As New frmHtsShozichiHenko2()
                ' The dialog gets the same data objects as this page, not copies made here, so
                ' changes it makes to them are seen by the page.
                F.CmmKomonsakiInfoData = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData
                F.HtsChihoBasicInfoData = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData

                'ダイアログの呼び出し
                If FormController.Instance.ShowDialog(F, TreeBase) = DialogResult.OK Then
                    '市区町村選択処理
                    cboShikuTyosonChanged()

                End If
            End Using

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex))
        End Try
    End Sub

    ''' <summary>
    ''' F７ボタンの有効、無効、表示を制御する
    ''' </summary>
    Private Sub SetF7KeyEnable()
        ' UclBaseFunction may not exist yet, and then the F7 key is left alone.
        If Not IsNothing(UclBaseFunction) Then
            ' This uses the same date cutoff as SetVisible but not its AddressOutputKbn check, so
            ' F7 can be enabled while the switch button is hidden.
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                UclBaseFunction.F7KeyText = "所在地" & vbCrLf & "切替"
                UclBaseFunction.F7Enabled = True
            Else
                UclBaseFunction.F7KeyText = ""
                UclBaseFunction.F7Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' F７ボタンの無効、非表示を制御する
    ''' </summary>
    Private Sub SetF7KeyDisable()
        ' F7 is cleared and disabled with no date check, for use when the page must not offer the
        ' address switch.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False
        End If
    End Sub

#End Region

End Class

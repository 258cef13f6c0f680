Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsBeppyoRelationTenki
    Inherits frmHtsBasicTreePageBase

#Region "Methods"

    ''' <summary>
    ''' Keeps the user context that PageAfterSelect later hands to the header control and to the
    ''' guide lookup. It also locks the retained earnings name boxes of items 18 and 19, the only
    ''' two name boxes that SetData never writes to.
    ''' </summary>
    Public Overrides Sub Initialize(ByVal userContextData As UserContextData, _
                                    ByVal resData As ResultData)
        Try
            ' The base initialization runs first. An exception from it or from the lines below
            ' is reported and swallowed, so the page still opens with the remaining steps
            ' skipped.
            MyBase.Initialize(userContextData, resData)
            'ユーザー情報格納
            UserContext = userContextData

            'コントロール使用不可能設定
            UIUtil.SetEnable(Me.txtRiekiTsumitateName18, False, UIUtil.TextState.Normal)
            ' Both boxes are disabled with the Normal text state, so any text they already hold
            ' stays visible but cannot be edited.
            UIUtil.SetEnable(Me.txtRiekiTsumitateName19, False, UIUtil.TextState.Normal)

        Catch ex As Exception
            ' A fixed message is shown here and the exception detail is dropped, unlike the Enter
            ' and Resize handlers below, which pass ex.Message through HtsCommon.GetErrorMessage.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ選択後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' The steps run in a fixed order: header load, function keys, guide text, font, then
        ' SetData. An exception at any step skips the later ones. For example, if uclBaseFunction
        ' cannot be found, SetData never runs and the rows keep whatever they showed before.
        Try
            ' All three objects must be present; if any is Nothing, the header, function keys
            ' and row data are all skipped without a message.
            If HtsBasicInfoData IsNot Nothing Then
                ' The outer object and its inner HtsBasicInfoData are both tested. SetData,
                ' however, reads HtsBeppyoAutoTenkiData from the outer object.
                If HtsBasicInfoData.HtsBasicInfoData IsNot Nothing Then
                    ' In this method CmmKomonsakiInfo serves only as a condition. None of the
                    ' steps inside the block read it.
                    If HtsBasicInfoData.CmmKomonsakiInfo IsNot Nothing Then

                        'ヘッダユーザコントロールのLoad処理
                        Me.UclHtsHeader2.Load_control(Me.UserContext.JimushoID, _
                                                     Me.UserContext.User.UserID, _
                                                     Me.UserContext.User.Password, _
                                                     Me.UserContext.SubSystemVersion, _
                                                     Me.UserContext.Komonsaki.NaibuID)

                        'ファンクションボタンにイベントをセット
                        InitFunctionButton()

                        '工程ガイドラベルにテキストをセット

                        '個別ガイドファイルから工程メッセージを取得
                        Dim guideLogic As New HtsFixGuideLogicGW
                        ' Guide text is looked up by the form's Name, so renaming the form
                        ' changes which guide message appears.
                        Dim guideData As HtsFixGuideData = guideLogic.GetGuideData(UserContext, Name)
                        ' The same form Name is passed both to GetGuideData and to GetGuideinfo.
                        ' The label text and the font assigned next are replaced on every page
                        ' selection, not kept from an earlier one.
                        Me.lblKoteiGuide.Text = guideData.GetGuideinfo(Name)

                        'フォント設定
                        Me.lblKoteiGuide.Font = New System.Drawing.Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)

                        '画面項目へのデータセット
                        Call SetData()

                    End If
                End If
            End If

        Catch ex As Exception
            ' Steps that finished before the exception stay in effect. For example, the header may
            ' already be loaded while the rows are still unfilled.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前の処理
    ''' </summary>
    ''' <returns>正常：false、異常：true</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' An exception from PageCheck or UpdateData is reported and the function then returns
        ' True, so the user stays on this page.
        Try
            ' PageCheck runs before UpdateData so that input it rejects is never written;
            ' returning True keeps the user on this page.
            If PageCheck() Then
                ' When PageCheck passes and UpdateData completes, control falls off the end of the
                ' function, which then returns the Boolean default False and lets the page change.
                Return True
            End If
            'データ更新
            UpdateData()

        Catch ex As Exception
            ' The exception's own message is not shown, so a failure in PageCheck and a failure in
            ' UpdateData look the same to the user.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' This path is also taken when PageCheck has already accepted the input and only
            ' UpdateData failed, so a failed write still keeps the user on the page.
            Return True
        End Try
    End Function

    ''' <summary>
    ''' 項目のアクティブコントロールに合わせてスクロール
    ''' </summary>
    ''' <param name="sender">イベント発生元情報</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    Private Sub contorl_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtRiekiTsumitateName19.Enter, _
    txtShotokuCalcName19.Enter, _
    chkTenkiKbn19.Enter, _
    txtRiekiTsumitateName18.Enter, _
    txtShotokuCalcName18.Enter, _
    chkTenkiKbn18.Enter, _
    txtRiekiTsumitateName17.Enter, _
    txtShotokuCalcName17.Enter, _
    txtRiekiTsumitateName16.Enter, _
    txtShotokuCalcName16.Enter, _
    txtRiekiTsumitateName15.Enter, _
    txtShotokuCalcName15.Enter, _
    txtRiekiTsumitateName14.Enter, _
    txtShotokuCalcName14.Enter, _
    chkTenkiKbn17.Enter, _
    chkTenkiKbn16.Enter, _
    chkTenkiKbn15.Enter, _
    chkTenkiKbn14.Enter, _
    chkTenkiKbn13.Enter, _
    chkTenkiKbn12.Enter, _
    chkTenkiKbn7.Enter, _
    chkTenkiKbn6.Enter, _
    chkTenkiKbn3.Enter, _
    chkTenkiKbn2.Enter, _
    chkTenkiKbn1.Enter, _
    txtRiekiTsumitateName13.Enter, _
    txtRiekiTsumitateName12.Enter, _
    txtRiekiTsumitateName7.Enter, _
    txtRiekiTsumitateName6.Enter, _
    txtRiekiTsumitateName3.Enter, _
    txtRiekiTsumitateName2.Enter, _
    txtRiekiTsumitateName1.Enter, _
    txtShotokuCalcName13.Enter, _
    txtShotokuCalcName12.Enter, _
    txtShotokuCalcName7.Enter, _
    txtShotokuCalcName6.Enter, _
    txtShotokuCalcName3.Enter, _
    txtShotokuCalcName2.Enter, _
    txtShotokuCalcName1.Enter, _
    txtRiekiTsumitateName20.Enter, _
    txtShotokuCalcName20.Enter, _
    chkTenkiKbn20.Enter, _
    txtRiekiTsumitateName21.Enter, _
    txtShotokuCalcName21.Enter, _
    chkTenkiKbn21.Enter, _
    chkTenkiKbn23.Enter, _
    chkTenkiKbn22.Enter, _
    txtShotokuCalcName23.Enter, _
    txtShotokuCalcName22.Enter, _
    txtRiekiTsumitateName23.Enter, _
    txtRiekiTsumitateName22.Enter

        ' A control added to a row must also be listed in the Handles clause above, or
        ' focusing it will not scroll the panel to bring it into view.
        Try
            'アクティブコントロールに合わせてスクロール
            Call panelScroll(sender)

        Catch ex As Exception
            ' Failures while scrolling are reported with the exception's message run through
            ' HtsCommon.GetErrorMessage. Focus still moves to the control; only the scroll is
            ' lost.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Puts linBottom at pnlScroll's top plus the smaller of the panel height and the linSide
    ''' height, and leaves its X position unchanged. For example, with the panel at Y 40 and linSide
    ''' 500 high, a panel height of 300 gives Y 340, while a panel height of 600 gives Y 540.
    ''' </summary>
    Private Sub frmHtsBeppyoRelationTenki_Resize(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.Resize
        'フォームのリサイズイベントハンドラ
        Try
            'リサイズ時に縦線と区切線の高さを修正
            If Me.pnlScroll.Size.Height < Me.linSide.Size.Height Then
                ' The panel is shorter than the side line, so the bottom line follows the panel's
                ' lower edge.
                Me.linBottom.Location = New Point(Me.linBottom.Location.X, Me.pnlScroll.Location.Y + Me.pnlScroll.Size.Height)
            Else
                ' The panel height is equal to or greater than the side line height, so the bottom
                ' line is placed at the end of the side line instead of the panel's edge.
                Me.linBottom.Location = New Point(Me.linBottom.Location.X, Me.pnlScroll.Location.Y + Me.linSide.Size.Height)
            End If

        Catch ex As Exception
            ' Errors here are shown each time the form resizes, so one failing layout can show the
            ' message repeatedly during a drag.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションボタンの表示設定
    ''' </summary>
    Private Sub InitFunctionButton()
        ' The parent form must contain a control named uclBaseFunction of this type; if it
        ' does not, the With block fails and the error surfaces through the catch in
        ' PageAfterSelect.
        Dim functions As JalnorexFunctionControl = _
            DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        ' Every key is set on each page selection because the bar belongs to the parent form,
        ' not to this page, and otherwise keeps whatever labels and states were last assigned
        ' to it.
        With functions
            ' Exactly six keys end up enabled: F1, F2, F3, F10, F12 and Shift+F1. Every other key
            ' is disabled and given empty text.
            .F1Enabled = True
            .F1KeyText = "ヘルプ"
            .F2Enabled = True
            .F2KeyText = "前ヘ"
            .F3Enabled = True
            .F3KeyText = "次ヘ"
            ' F4 to F9 are each cleared as well as disabled, so a label left by another page
            ' cannot stay visible on a dead key.
            .F4Enabled = False
            .F4KeyText = ""
            .F5Enabled = False
            .F5KeyText = ""
            .F6Enabled = False
            .F6KeyText = ""
            .F7Enabled = False
            .F7KeyText = ""
            .F8Enabled = False
            .F8KeyText = ""
            .F9Enabled = False
            .F9KeyText = ""
            ' This method sets only the F10 label and its enabled flag; no action is attached to
            ' the key here.
            .F10Enabled = True
            .F10KeyText = "確認へ"
            ' F11 is disabled here, while F12 is left enabled.
            .F11Enabled = False
            .F11KeyText = ""
            .F12Enabled = True
            .F12KeyText = "終了"
            ' For SF12 the text is set before the enabled flag, the reverse of the other keys. The
            ' order has no effect because the two properties are set independently.
            .SF12KeyText = ""
            .SF12Enabled = False
            ' Shift+F1 is the only shifted key left enabled, and its label uses half-width
            ' katakana.
            .SF1KeyText = "項目ﾍﾙﾌﾟ"
            .SF1Enabled = True
            .SF2Enabled = False
            .SF2KeyText = ""
            .SF3Enabled = False
            .SF3KeyText = ""
            .SF4Enabled = False
            .SF4KeyText = ""
            .SF5Enabled = False
            .SF5KeyText = ""
            .SF6Enabled = False
            .SF6KeyText = ""
            .SF7Enabled = False
            .SF7KeyText = ""
            .SF8Enabled = False
            .SF8KeyText = ""
            .SF9Enabled = False
            .SF9KeyText = ""
            .SF10Enabled = False
            .SF10KeyText = ""
            .SF11Enabled = False
            .SF11KeyText = ""
        End With
    End Sub

    ''' <summary>
    ''' 画面項目へのデータセット
    ''' </summary>
    Private Sub SetData()
        'ヘッダユーザコントロールのタブストップをFalseに設定
        UclHtsHeader2.TabStop = False

        'テーブルに別表自動転記の設定テーブル情報を設定する
        Me.TblHtsBeppyoAutoTenki = Me.HtsBasicInfoData.HtsBeppyoAutoTenkiData

        ' Only an empty table falls through to the presets. Any non-empty table is read by
        ' fixed index up to Rows(20), so it must hold at least 21 rows in this order.
        ' Otherwise the row indexer throws and PageAfterSelect shows its error message.
        If TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Count > 0 Then

            ' A null TenkiKbn leaves the checkbox as it already was rather than clearing it,
            ' while a null name below becomes empty text.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0)("TenkiKbn")) Then
                ' CBool converts the stored value, so a numeric 0 becomes False and any nonzero
                ' number becomes True. A value that cannot be converted throws, and the catch in
                ' PageAfterSelect reports it.
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn1.Checked = False
                    Case True
                        Me.chkTenkiKbn1.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' The income calculation name of row 0 goes to item 1 through CStr. Any non-null
            ' stored value is therefore shown as text.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName1.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0)("ShotokuCalcName"))
            Else
                ' Unlike the checkbox, a null name clears the box, so text left from an earlier
                ' selection does not remain.
                Me.txtShotokuCalcName1.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName1.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName1.Text = ""
            End If

            ' Row 1 feeds item 2, following the same index plus one mapping as row 0.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1)("TenkiKbn")) Then
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn2.Checked = False
                    Case True
                        Me.chkTenkiKbn2.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' The same null rule as item 1 applies: a stored name is shown, and a null clears the
            ' box.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName2.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1)("ShotokuCalcName"))
            Else
                Me.txtShotokuCalcName2.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName2.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName2.Text = ""
            End If

            ' Row 2 feeds item 3, which is the last row read before the gap at rows 3 and 4.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2)("TenkiKbn")) Then
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn3.Checked = False
                    Case True
                        Me.chkTenkiKbn3.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' For item 3, as for items 1 and 2, both name boxes are always overwritten, while the
            ' checkbox may keep its earlier state.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName3.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2)("ShotokuCalcName"))
            Else
                Me.txtShotokuCalcName3.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName3.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName3.Text = ""
            End If

            ' Row index does not track the item number throughout. Rows 0-2 and 5-6 feed items
            ' 1-3 and 6-7, rows 9-20 feed items 12-23, and rows 3, 4, 7 and 8 are never read
            ' here.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5)("TenkiKbn")) Then
                ' Row 5 feeds item 6, so the mapping here is still index plus one.
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn6.Checked = False
                    Case True
                        Me.chkTenkiKbn6.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' Row 5's income calculation name fills item 6, with null again becoming empty text.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName6.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5)("ShotokuCalcName"))
            Else
                Me.txtShotokuCalcName6.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName6.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName6.Text = ""
            End If

            ' Row 6 feeds item 7, and after it rows 7 and 8 are passed over.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6)("TenkiKbn")) Then
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn7.Checked = False
                    Case True
                        Me.chkTenkiKbn7.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' Item 7's name boxes follow the same DBNull check and empty-text fallback as the rows
            ' above.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName7.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6)("ShotokuCalcName"))
            Else
                Me.txtShotokuCalcName7.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName7.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName7.Text = ""
            End If

            ' Row 9 feeds item 12, so from here on the item number is the index plus three.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9)("TenkiKbn")) Then
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn12.Checked = False
                    Case True
                        Me.chkTenkiKbn12.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' Item 12 is the first row past the gap and uses the same CStr and empty-text
            ' handling.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName12.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9)("ShotokuCalcName"))
            Else
                Me.txtShotokuCalcName12.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName12.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName12.Text = ""
            End If

            ' Row 10 feeds item 13, which is the last row read through the untyped Rows indexer
            ' with DBNull checks.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10)("TenkiKbn")) Then
                Select Case CBool(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10)("TenkiKbn"))
                    Case False
                        Me.chkTenkiKbn13.Checked = False
                    Case True
                        Me.chkTenkiKbn13.Checked = True
                    Case Else
                        Exit Sub
                End Select
            End If
            ' After this row the method switches to the typed row properties, so the empty-text
            ' fallback ends with item 13.
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10)("ShotokuCalcName")) Then
                Me.txtShotokuCalcName13.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10)("ShotokuCalcName"))
            Else
                Me.txtShotokuCalcName13.Text = ""
            End If
            If Not IsDBNull(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10)("RiekiTsumitateName")) Then
                Me.txtRiekiTsumitateName13.Text = CStr(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10)("RiekiTsumitateName"))
            Else
                Me.txtRiekiTsumitateName13.Text = ""
            End If

            ' From row 11 on, values go through the typed row properties with no DBNull check
            ' and are set through DBValue instead of Text, so null handling for these rows
            ' rests on the typed table and the control.
            Me.txtShotokuCalcName14.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(11).ShotokuCalcName
            ' Indexing the table directly gives row 11 for item 14. Each later block raises the
            ' row and the item by one together, so row 20 is item 23.
            Me.txtRiekiTsumitateName14.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(11).RiekiTsumitateName
            ' The checkbox takes the typed TenkiKbn value directly, so items 14 to 23 are always
            ' overwritten, whereas items 1 to 13 skip the update when the value is null.
            Me.chkTenkiKbn14.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(11).TenkiKbn

            ' Row 12 feeds item 15.
            Me.txtShotokuCalcName15.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(12).ShotokuCalcName
            Me.txtRiekiTsumitateName15.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(12).RiekiTsumitateName
            Me.chkTenkiKbn15.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(12).TenkiKbn

            ' Row 13 feeds item 16.
            Me.txtShotokuCalcName16.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(13).ShotokuCalcName
            Me.txtRiekiTsumitateName16.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(13).RiekiTsumitateName
            Me.chkTenkiKbn16.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(13).TenkiKbn

            ' Row 14 feeds item 17, which is the last row before the two rows that have only an
            ' income calculation name.
            Me.txtShotokuCalcName17.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(14).ShotokuCalcName
            Me.txtRiekiTsumitateName17.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(14).RiekiTsumitateName
            Me.chkTenkiKbn17.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(14).TenkiKbn

            ' Rows 15 and 16 load no retained earnings name, so txtRiekiTsumitateName18 and 19
            ' keep whatever text they already hold; Initialize makes both read-only.
            Me.txtShotokuCalcName18.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(15).ShotokuCalcName
            ' Row 15 sets item 18's checkbox and income calculation name only.
            Me.chkTenkiKbn18.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(15).TenkiKbn

            ' Row 16 gives item 19 the same partial load as item 18: its income calculation name
            ' and checkbox, but no retained earnings name.
            Me.txtShotokuCalcName19.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(16).ShotokuCalcName
            Me.chkTenkiKbn19.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(16).TenkiKbn

            ' From row 17, which feeds item 20, both name boxes are loaded again.
            Me.txtShotokuCalcName20.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(17).ShotokuCalcName
            Me.txtRiekiTsumitateName20.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(17).RiekiTsumitateName
            Me.chkTenkiKbn20.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(17).TenkiKbn

            ' Row 18 feeds item 21.
            Me.txtShotokuCalcName21.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(18).ShotokuCalcName
            Me.txtRiekiTsumitateName21.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(18).RiekiTsumitateName
            Me.chkTenkiKbn21.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(18).TenkiKbn

            ' Row 19 feeds item 22.
            Me.txtShotokuCalcName22.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(19).ShotokuCalcName
            Me.txtRiekiTsumitateName22.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(19).RiekiTsumitateName
            Me.chkTenkiKbn22.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(19).TenkiKbn

            ' Row 20 is the highest index this method reads, which is why a non-empty table needs
            ' at least 21 rows.
            Me.txtShotokuCalcName23.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(20).ShotokuCalcName
            Me.txtRiekiTsumitateName23.DBValue = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(20).RiekiTsumitateName
            Me.chkTenkiKbn23.Checked = Me.TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(20).TenkiKbn
        Else
            ' With no saved settings, only items 1-3, 6-7 and 12-13 are preset; the checkboxes
            ' and names of items 14-23 are left as they are.
            Me.chkTenkiKbn1.Checked = True
            ' Every preset checkbox is turned on, so a first visit starts with all seven listed
            ' items selected.
            Me.chkTenkiKbn2.Checked = True
            Me.chkTenkiKbn3.Checked = True
            Me.chkTenkiKbn6.Checked = True
            Me.chkTenkiKbn7.Checked = True
            Me.chkTenkiKbn12.Checked = True
            Me.chkTenkiKbn13.Checked = True

            ' The preset names are written through Text, the same way the loaded path fills items
            ' 1 to 13.
            Me.txtShotokuCalcName1.Text = "仮払税金認容"
            Me.txtShotokuCalcName2.Text = "貸倒引当金繰入超過額"
            Me.txtShotokuCalcName3.Text = "返品調整引当金繰入超過額"
            Me.txtShotokuCalcName6.Text = "繰延資産償却超過額"
            Me.txtShotokuCalcName7.Text = "繰延資産償却超過額認容額"
            Me.txtShotokuCalcName12.Text = "一括償却資産損金算入超過"
            Me.txtShotokuCalcName13.Text = "一括償却資産損金算入認容"

            ' For items 2, 3, 6 and 7 the retained earnings name matches the income calculation
            ' name set above, while item 1 uses a shorter string.
            Me.txtRiekiTsumitateName1.Text = "仮払税金"
            Me.txtRiekiTsumitateName2.Text = "貸倒引当金繰入超過額"
            Me.txtRiekiTsumitateName3.Text = "返品調整引当金繰入超過額"
            Me.txtRiekiTsumitateName6.Text = "繰延資産償却超過額"
            Me.txtRiekiTsumitateName7.Text = "繰延資産償却超過額認容額"
            ' Items 12 and 13 share one retained earnings name, even though their income
            ' calculation names above differ.
            Me.txtRiekiTsumitateName12.Text = "一括償却資産損金算入限度超過額"
            Me.txtRiekiTsumitateName13.Text = "一括償却資産損金算入限度超過額"

        End If
    End Sub

#End Region

End Class

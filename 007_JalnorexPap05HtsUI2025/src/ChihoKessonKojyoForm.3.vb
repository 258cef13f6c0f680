' Moves data between the form's controls and the C06x09 and B07x01 tables in ShinkokushoInputData,
' and runs a check and a recalculation when the user edits. The SetData routines fill controls
' from the tables. GetData copies them back in a fixed order, and does nothing while IsSettingData
' is True, so events raised during loading cannot write half-filled values back. C06x09 data is
' always addressed through nowJigyoYoshikiKbn.editRow, which picks both the header row and the
' detail rows filtered by JigyoYoshikiKbn. PageCheck checks ten pairs of period dates. The
' Validated handlers call CalcBeppyoC06x09 only when an editor was really modified.
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.MultiRow
Imports System.ComponentModel

Partial Public Class frmHtsC06x09
    Inherits frmHtsTreePageBase

#Region "private method"
    ''' <summary>
    ''' Fills the C06x09 header controls from the row at index nowJigyoYoshikiKbn.editRow, so
    ''' editRow must be set to a valid row index before this runs.
    ''' </summary>
    Private Sub SetDataC06x09x()

        ' An empty table leaves every control here unchanged instead of failing on the indexer.
        If 0 < Me.ShinkokushoInputData.HtsC06x09Data.M_HtsC06x09.Count Then
            With Me.ShinkokushoInputData.HtsC06x09Data.M_HtsC06x09(nowJigyoYoshikiKbn.editRow)
                Call SetNValue(txtKojoMaeShotokuKingaku, .NKojoMaeShotokuKingaku)
                ' Each IsOverWrite assignment restores the "user overwrote the calculated value"
                ' state saved with the amount, so an overwritten figure is shown as such again
                ' after reload.
                Me.txtKojoMaeShotokuKingaku.IsOverWrite = .KojoMaeShotokuKingakuKbn
                Call SetNValue(txtShotokuKojoGendoGaku, .NShotokuKojoGendoGaku)
                Call SetNValue(txtKessonKingakuTotal, .NToukibunKojoMisaiKessonTotal)
                Call SetNValue(txtKojoKingakuTotal, .NToukiKojoTotal)
                Call SetNValue(txtKuriKingakuTotal, .NYokukiKurikoshiTotal)

                ' Only codes "0", "1" and "2" are mapped to a caption; any other TokiKbn value
                ' leaves txtKubunToki with whatever it showed before.
                Select Case .TokiKbn
                    Case "0"
                        Call SetNValue(txtKubunToki, "")
                    Case "1"
                        Call SetNValue(txtKubunToki, "欠  損  金  額")
                    Case "2"
                        Call SetNValue(txtKubunToki, "災害損失欠損金額")
                End Select

                Call SetNValue(txtKessonKingakuToki, .NToukibunKojoMisaiKessonGaku)
                Call SetNValue(txtSaigaiKessonKingakuToki, .NToukibunSaigaiKojoMisaiKessonGaku)
                ' The disaster and blue-return current-period amounts are the only ones in this
                ' block that carry an overwrite flag; GetDataC06x09x writes the same two flags
                ' back.
                Me.txtSaigaiKessonKingakuToki.IsOverWrite = .ToukibunSaigaiKojoMisaiKessonGakuKbn
                Call SetNValue(txtSaigaiKuriKingakuToki, .NToukibunSaigaiYokukiKurikoshiGaku)
                Call SetNValue(txtAoiroKessonKingakuToki, .NToukibunAoiroKojoMisaiKessonGaku)
                Me.txtAoiroKessonKingakuToki.IsOverWrite = .ToukibunAoiroKojoMisaiKessonGakuKbn
                Call SetNValue(txtKuriKingakuToki, .NToukibunYokukiKurikoshiGaku)
                Call SetNValue(txtYokukiKurikoshiSoTotal, .NYokukiKurikoshiSoTotal)
                Call SetNValue(txtTokiKessonGaku, .NTokiKessonGaku)
                Call SetNValue(txtSaigaiSonshitsuGaku, .NSaigaiSonshitsuGaku)
                Call SetNValue(txtHokenKingaku, .NHokenKingaku)
                Call SetNValue(txtSashihikiSaigaiSonshitsuGaku, .NSashihikiSaigaiSonshitsuGaku)
                Call SetNValue(txtKurikoshiKojoSonshitsuGaku, .NKurikoshiKojoSonshitsuGaku)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Copies each B07x01 detail row's period start and end into the indexed txtJigyoNendoFrom/To
    ''' controls, row i to control i, so the row count must not exceed the number of controls.
    ''' </summary>
    Private Sub SetDataB07x01Meisai()

        '画面項目へデータを設定

        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1
            With Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai(i)
                Call SetNValue(Me.txtJigyoNendoFrom(i), .NJigyoNendoDateFrom)
                Call SetNValue(Me.txtJigyoNendoTo(i), .NJigyoNendoDateTo)
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Loads the single B07x01 header row (index 0); the row is read without a count check, so it
    ''' must exist before this is called.
    ''' </summary>
    Private Sub SetDataB07x01()

        With Me.ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01(0)
            ' Codes "0", "1" and "2" select the first, second and third option button; an unknown
            ' code changes no button, so the previous selection stays on screen.
            If .KessonkinSonkinSannyuKbn.Equals("0") Then
                optKessonkinSonkinSannyuKbn1.Checked = True
            ElseIf .KessonkinSonkinSannyuKbn.Equals("1") Then
                optKessonkinSonkinSannyuKbn2.Checked = True
            ElseIf .KessonkinSonkinSannyuKbn.Equals("2") Then
                optKessonkinSonkinSannyuKbn3.Checked = True
            Else
                '上の条件に当てはまらない場合は何もしないためElseに処理を記述しない
            End If

            ' The combo is positioned by matching the stored code text exactly against its items,
            ' so the stored value must equal an item's text for anything to be selected.
            Me.cboShotokuKojoGendoGaku.SelectedIndex = Me.cboShotokuKojoGendoGaku.FindStringExact(.ShotokuKojoGendoWariaiKbn)
            Me.cboShotokuKojoGendoGaku.IsOverWrite = .ShotokuKojoGendoWariaiKbnUwagakiKbn
            ' Spinning through the ratios is enabled only while the ratio is marked as
            ' overwritten, matching the overwrite flag set just above.
            Me.cboShotokuKojoGendoGaku.Spin.Enabled = .ShotokuKojoGendoWariaiKbnUwagakiKbn

            ' SetNValue is used for these text fields as well as for amounts, so it handles both
            ' kinds of stored value.
            Call SetNValue(txtSaigaiShuruiName, .NSaigaiShuruiName)
            Call SetNValue(txtSaigaiStopDate, .NSaigaiStopDate)
        End With

    End Sub

    ''' <summary>
    ''' Writes every editable control back to the dataset, details before headers for C06x09 and
    ''' then for B07x01.
    ''' </summary>
    Private Sub GetData()
        '画面項目をデータセットへ転送する

        If Me.IsSettingData = True Then
            ' Skipping here keeps control events fired while SetData is filling the screen from
            ' overwriting the dataset with partly loaded values.
            Exit Sub
        End If

        Me.GetDataC06x09xMeisai()
        Me.GetDataC06x09x()
        Me.GetDataB07x01Meisai()
        Me.GetDataB07x01()

    End Sub

    ''' <summary>
    ''' Copies the detail grid rows (check boxes, amounts and overwrite states) into the C06x09
    ''' detail rows of the current editRow.
    ''' </summary>
    Private Sub GetDataC06x09xMeisai()
        ' i counts rows in MeisaiID order and picks the matching control index; it advances with
        ' j, so the first selected row maps to controls at index 0, the second to index 1, and so
        ' on.
        Dim i As Integer = 0
        Dim htsC06x09MeisaiRow As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
        ' The filter takes only the detail rows whose JigyoYoshikiKbn equals editRow as text,
        ' sorted by MeisaiID so row order matches control order; e.g. editRow 1 selects rows with
        ' JigyoYoshikiKbn '1'.
        Dim directions() As System.Data.DataRow = Me.ShinkokushoInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID")
        For j As Integer = 0 To directions.Length - 1
            ' Select returns base DataRow references, which are assigned here to the typed detail
            ' row to reach its N-prefixed properties.
            htsC06x09MeisaiRow = directions(j)

            With htsC06x09MeisaiRow
                .NKessonKingakuTou = chkKessonKingaku(i).Checked
                .NSaigaiSonshitsuKin = chkSaigaiKingaku(i).Checked
                .NKojoMisaiKessonGaku = GetNValue(txtKessonKingaku(i))

                .NToukiKojoGaku = GetNValue(txtTokiKojoGaku(i))
                ' The state of the current-period deduction field is stored as 0 for a calculated
                ' result and 1 for an overwritten value; any other state leaves the stored flag
                ' unchanged.
                If UIUtil.GetResultTextState(txtTokiKojoGaku(i)) = UIUtil.TextState.Result Then
                    .NToukiKojoGakuKbn = 0
                ElseIf UIUtil.GetResultTextState(txtTokiKojoGaku(i)) = UIUtil.TextState.OverWrited Then
                    .NToukiKojoGakuKbn = 1
                End If
                ' Rows with no carry-forward control keep their stored carry-forward amount and
                ' flag, because the value can only be read when the control exists.
                If Not txtKuriKingaku(i) Is Nothing Then
                    .NYokukiKurikoshiGaku = GetNValue(txtKuriKingaku(i))
                    .NYokukiKurikoshiGakuKbn = txtKuriKingaku(i).IsOverWrite
                End If
            End With
            i = i + 1
        Next

    End Sub

    ''' <summary>
    ''' Writes the C06x09 header row for editRow; only amounts the user can enter are copied, and
    ''' the totals stay as stored.
    ''' </summary>
    Private Sub GetDataC06x09x()

        With Me.ShinkokushoInputData.HtsC06x09Data.M_HtsC06x09(nowJigyoYoshikiKbn.editRow)
            .NKojoMaeShotokuKingaku = GetNValue(Me.txtKojoMaeShotokuKingaku)
            ' Each amount is saved together with its overwrite flag so that SetDataC06x09x can
            ' restore the overwritten state on the next load.
            .NKojoMaeShotokuKingakuKbn = Me.txtKojoMaeShotokuKingaku.IsOverWrite
            .NToukibunSaigaiKojoMisaiKessonGaku = GetNValue(txtSaigaiKessonKingakuToki)
            .NToukibunSaigaiKojoMisaiKessonGakuKbn = Me.txtSaigaiKessonKingakuToki.IsOverWrite
            .NToukibunAoiroKojoMisaiKessonGaku = GetNValue(txtAoiroKessonKingakuToki)
            .NToukibunAoiroKojoMisaiKessonGakuKbn = Me.txtAoiroKessonKingakuToki.IsOverWrite
            ' These three amounts are copied only while their editors accept input; when an editor
            ' is read-only, the value already in the row is kept rather than replaced by what the
            ' control shows.
            If Me.txtTokiKessonGaku.ReadOnly = False Then
                .NTokiKessonGaku = GetNValue(txtTokiKessonGaku)
            End If
            If Me.txtSaigaiSonshitsuGaku.ReadOnly = False Then
                .NSaigaiSonshitsuGaku = GetNValue(txtSaigaiSonshitsuGaku)
            End If
            If Me.txtHokenKingaku.ReadOnly = False Then
                .NHokenKingaku = GetNValue(txtHokenKingaku)
            End If
        End With


    End Sub

    ''' <summary>
    ''' Reverse of SetDataB07x01Meisai: row i receives the dates from txtJigyoNendoFrom(i) and
    ''' txtJigyoNendoTo(i).
    ''' </summary>
    Private Sub GetDataB07x01Meisai()
        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1
            With Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai(i)
                .NJigyoNendoDateFrom = GetNValue(Me.txtJigyoNendoFrom(i))
                .NJigyoNendoDateTo = GetNValue(Me.txtJigyoNendoTo(i))
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Saves the limit-ratio code, its overwrite flag and the selected option button into B07x01
    ''' header row 0.
    ''' </summary>
    Private Sub GetDataB07x01()
        With Me.ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01(0)
            ' With nothing selected the stored ratio code is kept, but the overwrite flag below is
            ' still copied.
            If Me.cboShotokuKojoGendoGaku.SelectedItem IsNot Nothing Then
                .ShotokuKojoGendoWariaiKbn = NullReplace.NStr(Me.cboShotokuKojoGendoGaku.SelectedItem.Value) '所得金額限度額割合区分
            End If
            .ShotokuKojoGendoWariaiKbnUwagakiKbn = Me.cboShotokuKojoGendoGaku.IsOverWrite '所得金額限度額割合区分上書区分
            ' The option-to-code mapping mirrors SetDataB07x01 ("0", "1", "2"); if no button is
            ' checked the stored code is left as it was.
            If Me.optKessonkinSonkinSannyuKbn1.Checked Then
                .NKessonkinSonkinSannyuKbn = "0"
            ElseIf Me.optKessonkinSonkinSannyuKbn2.Checked Then
                .NKessonkinSonkinSannyuKbn = "1"
            ElseIf Me.optKessonkinSonkinSannyuKbn3.Checked Then
                .NKessonkinSonkinSannyuKbn = "2"
            Else
                '上の条件に当てはまらない場合は何もしないためElseに処理を記述しない
            End If
        End With

    End Sub

    '入力チェック
    Protected Overrides Function PageCheck() As Boolean
        ' Returns True as soon as one period pair fails, after showing the message, marking both
        ' fields and focusing the start field; it returns False only when all ten pairs pass.
        Const HYOJI_MESSAGE_ID As String = "Hts_Err_Date"
        Dim hyojiMessage As String
        Dim hyojiMessageData As MessageInfoData
        Dim messageClient As New FwkMessageInfoLogicGW
        Dim result As Boolean
        Dim jikiUmu As Boolean = False
        hyojiMessageData = New MessageInfoData

        ' The date-error text is fetched once with empty arguments and reused for every failing
        ' pair.
        hyojiMessageData = messageClient.GetMessageInfo(UserContext, HYOJI_MESSAGE_ID, "", "", "", "", "", "")

        'エラーを初期化する
        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1
            ' Error marks on every detail period control are cleared first, so marks from a
            ' previous check do not remain on fields that are now valid.
            Me.txtJigyoNendoFrom(i).ClearError()
            Me.txtJigyoNendoTo(i).ClearError()
        Next i

        ' Each pair follows the same rule: both empty passes, exactly one empty fails, and when
        ' both are filled the start must not be later than the end.
        If txtJigyoNendo011.DBValue Is DBNull.Value Or _
           txtJigyoNendo012.DBValue Is DBNull.Value Then
            ' Both empty means the period is unused and passes; reaching the Else means exactly
            ' one side is empty, which fails.
            If txtJigyoNendo011.DBValue Is DBNull.Value And _
               txtJigyoNendo012.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo011.SetError()
                Me.txtJigyoNendo012.SetError()
                Me.txtJigyoNendo011.Focus()
                result = True
                Return result
            End If
        Else
            ' Equal start and end values pass; only a start greater than the end fails, e.g. 011
            ' later than 012 marks both fields and returns True.
            If Me.txtJigyoNendo011.Value > Me.txtJigyoNendo012.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo011.SetError()
                Me.txtJigyoNendo012.SetError()
                Me.txtJigyoNendo011.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule as the first pair, applied to the second pair.
        If txtJigyoNendo021.DBValue Is DBNull.Value Or _
           txtJigyoNendo022.DBValue Is DBNull.Value Then
            If txtJigyoNendo021.DBValue Is DBNull.Value And _
               txtJigyoNendo022.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo021.SetError()
                Me.txtJigyoNendo022.SetError()
                Me.txtJigyoNendo021.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo021.Value > Me.txtJigyoNendo022.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo021.SetError()
                Me.txtJigyoNendo022.SetError()
                Me.txtJigyoNendo021.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the third pair; pairs are checked in order, so only the first failing pair
        ' is reported.
        If txtJigyoNendo031.DBValue Is DBNull.Value Or _
           txtJigyoNendo032.DBValue Is DBNull.Value Then
            If txtJigyoNendo031.DBValue Is DBNull.Value And _
               txtJigyoNendo032.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo031.SetError()
                Me.txtJigyoNendo032.SetError()
                Me.txtJigyoNendo031.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo031.Value > Me.txtJigyoNendo032.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo031.SetError()
                Me.txtJigyoNendo032.SetError()
                Me.txtJigyoNendo031.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the fourth pair.
        If txtJigyoNendo041.DBValue Is DBNull.Value Or _
           txtJigyoNendo042.DBValue Is DBNull.Value Then
            If txtJigyoNendo041.DBValue Is DBNull.Value And _
               txtJigyoNendo042.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo041.SetError()
                Me.txtJigyoNendo042.SetError()
                Me.txtJigyoNendo041.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo041.Value > Me.txtJigyoNendo042.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo041.SetError()
                Me.txtJigyoNendo042.SetError()
                Me.txtJigyoNendo041.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the fifth pair.
        If txtJigyoNendo051.DBValue Is DBNull.Value Or _
           txtJigyoNendo052.DBValue Is DBNull.Value Then
            If txtJigyoNendo051.DBValue Is DBNull.Value And _
               txtJigyoNendo052.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo051.SetError()
                Me.txtJigyoNendo052.SetError()
                Me.txtJigyoNendo051.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo051.Value > Me.txtJigyoNendo052.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo051.SetError()
                Me.txtJigyoNendo052.SetError()
                Me.txtJigyoNendo051.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the sixth pair.
        If txtJigyoNendo061.DBValue Is DBNull.Value Or _
           txtJigyoNendo062.DBValue Is DBNull.Value Then
            If txtJigyoNendo061.DBValue Is DBNull.Value And _
               txtJigyoNendo062.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo061.SetError()
                Me.txtJigyoNendo062.SetError()
                Me.txtJigyoNendo061.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo061.Value > Me.txtJigyoNendo062.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo061.SetError()
                Me.txtJigyoNendo062.SetError()
                Me.txtJigyoNendo061.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the seventh pair.
        If txtJigyoNendo071.DBValue Is DBNull.Value Or _
           txtJigyoNendo072.DBValue Is DBNull.Value Then
            If txtJigyoNendo071.DBValue Is DBNull.Value And _
               txtJigyoNendo072.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo071.SetError()
                Me.txtJigyoNendo072.SetError()
                Me.txtJigyoNendo071.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo071.Value > Me.txtJigyoNendo072.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo071.SetError()
                Me.txtJigyoNendo072.SetError()
                Me.txtJigyoNendo071.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the eighth pair.
        If txtJigyoNendo081.DBValue Is DBNull.Value Or _
           txtJigyoNendo082.DBValue Is DBNull.Value Then
            If txtJigyoNendo081.DBValue Is DBNull.Value And _
               txtJigyoNendo082.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo081.SetError()
                Me.txtJigyoNendo082.SetError()
                Me.txtJigyoNendo081.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo081.Value > Me.txtJigyoNendo082.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo081.SetError()
                Me.txtJigyoNendo082.SetError()
                Me.txtJigyoNendo081.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the ninth pair.
        If txtJigyoNendo091.DBValue Is DBNull.Value Or _
           txtJigyoNendo092.DBValue Is DBNull.Value Then
            If txtJigyoNendo091.DBValue Is DBNull.Value And _
               txtJigyoNendo092.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo091.SetError()
                Me.txtJigyoNendo092.SetError()
                Me.txtJigyoNendo091.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo091.Value > Me.txtJigyoNendo092.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo091.SetError()
                Me.txtJigyoNendo092.SetError()
                Me.txtJigyoNendo091.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Same rule for the tenth and last pair.
        If txtJigyoNendo101.DBValue Is DBNull.Value Or _
           txtJigyoNendo102.DBValue Is DBNull.Value Then
            If txtJigyoNendo101.DBValue Is DBNull.Value And _
               txtJigyoNendo102.DBValue Is DBNull.Value Then
                jikiUmu = False
            Else
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo101.SetError()
                Me.txtJigyoNendo102.SetError()
                Me.txtJigyoNendo101.Focus()
                result = True
                Return result
            End If
        Else
            If Me.txtJigyoNendo101.Value > Me.txtJigyoNendo102.Value Then
                hyojiMessage = hyojiMessageData.MessageContents
                UIUtil.ShowErrorMessage(hyojiMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Me.txtJigyoNendo101.SetError()
                Me.txtJigyoNendo102.SetError()
                Me.txtJigyoNendo101.Focus()
                result = True
                Return result
            Else
                jikiUmu = False
            End If
        End If

        ' Reached only when no pair failed; result was never set, so its default False is
        ' returned.
        Return result
    End Function
#End Region


#Region "計算use関連"

    ''' <summary>
    ''' Recalculates the table after a loss, disaster-loss or insurance amount editor loses focus
    ''' with a changed value.
    ''' </summary>
    Private Sub CalcNumericEditor_Validated(sender As Object, e As System.EventArgs) Handles _
    txtKessonKingaku01.Validated, _
    txtKessonKingaku02.Validated, _
    txtKessonKingaku03.Validated, _
    txtKessonKingaku04.Validated, _
    txtKessonKingaku05.Validated, _
    txtKessonKingaku06.Validated, _
    txtKessonKingaku07.Validated, _
    txtKessonKingaku08.Validated, _
    txtKessonKingaku09.Validated, _
    txtKessonKingaku10.Validated, _
    txtTokiKessonGaku.Validated, _
    txtSaigaiSonshitsuGaku.Validated, _
    txtHokenKingaku.Validated
        Try
            ' Validated also fires while SetData is filling the screen, and recalculating then
            ' would run on partly loaded values.
            If Me.IsSettingData = True Then
                Exit Sub
            End If
            Dim txtNumericEditor As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)
            ' Modified keeps focus moves that changed nothing from triggering a recalculation.
            If txtNumericEditor.Modified = True Then
                CalcBeppyoC06x09()
                ' Modified is cleared only after CalcBeppyoC06x09 returns; if the calculation
                ' throws, the flag stays True and the next validation tries again.
                txtNumericEditor.Modified = False
            End If
        Catch ex As Exception
            ' Any failure, including the cast of sender, is shown in an error box instead of
            ' escaping the event handler.
            Dim errorMessage As String = ex.Message
            UIUtil.ShowErrorMessage( _
                Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(errorMessage, ex), _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error, _
                False)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as CalcNumericEditor_Validated, for the result editors that can show either a
    ''' calculated or an overwritten value.
    ''' </summary>
    Private Sub CalcResultNumericEditor_Validated(sender As Object, e As System.EventArgs) Handles _
        txtKojoMaeShotokuKingaku.Validated, _
        txtSaigaiKessonKingakuToki.Validated, _
        txtAoiroKessonKingakuToki.Validated, _
        txtTokiKojoGaku01.Validated, _
        txtTokiKojoGaku02.Validated, _
        txtTokiKojoGaku03.Validated, _
        txtTokiKojoGaku04.Validated, _
        txtTokiKojoGaku05.Validated, _
        txtTokiKojoGaku06.Validated, _
        txtTokiKojoGaku07.Validated, _
        txtTokiKojoGaku08.Validated, _
        txtTokiKojoGaku09.Validated, _
        txtTokiKojoGaku10.Validated, _
        txtKuriKingaku02.Validated, _
        txtKuriKingaku03.Validated, _
        txtKuriKingaku04.Validated, _
        txtKuriKingaku05.Validated, _
        txtKuriKingaku06.Validated, _
        txtKuriKingaku07.Validated, _
        txtKuriKingaku08.Validated, _
        txtKuriKingaku09.Validated, _
        txtKuriKingaku10.Validated
        Try
            If Me.IsSettingData = True Then
                Exit Sub
            End If
            ' Every handled control must be a JalnorexResultNumericEditor; another type would fail
            ' the cast, and the Catch below would show it as an error.
            Dim txtNumericEditor As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)
            If txtNumericEditor.Modified = True Then
                CalcBeppyoC06x09()
                txtNumericEditor.Modified = False
            End If
        Catch ex As Exception
            Dim errorMessage As String = ex.Message
            UIUtil.ShowErrorMessage( _
                Jalnorex.Pap05.Hts.UI2025.HtsCommon.GetErrorMessage(errorMessage, ex), _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error, _
                False)
        End Try
    End Sub


#End Region

End Class

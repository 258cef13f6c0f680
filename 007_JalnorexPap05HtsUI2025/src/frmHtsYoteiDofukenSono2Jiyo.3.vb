' Edits a list of entries chosen from the combo box cboToDoFuKen, with the values held in the
' shared HtsShinkokushoYoteiInputData. Initialize loads the fixed guide text and, when data
' exists, runs the office-split calculation. Each time the page is shown, PageAfterSelect
' recalculates, rebuilds the combo from the data rows and selects the first row; the selection
' handler then loads it with SetData. When the user picks another row, GetData first writes the
' screen back, with PreIndex marking which row is on screen. Edits to numeric editors trigger
' CalcBeppyo. Leaving the page runs PageCheck, then PageSave, which runs GetData and CalcControl.
Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '申告書データクラスにアクセス
    Private ReadOnly Property ShinkokushoYoteiInputData As Data2025.HtsShinkokushoYoteiInputResultData
        Get
            ' Returns the inherited HtsShinkokushoYoteiInputData unchanged, so both names reach
            ' the same object.
            Return HtsShinkokushoYoteiInputData
        End Get
    End Property

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="resData">呼出元からパラメータ</param>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal userContext As Framework.Data.UserContextData, ByVal resData As Framework.Data.ResultData)

        ' Any exception here is shown in an error dialog and swallowed, so the page still opens
        ' with whatever was set before the failure.
        Try
            MyBase.Initialize(userContext, resData)

            ' Kept on the form because PageCheck later passes UserContext to
            ' HtsCommon.ShowGetErrorMessage.
            Me.UserContext = userContext

            'HTS固定ガイド情報データを取得
            Dim htsFixGuideLogicGW As Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW()
            ' The form's Name is the lookup key for the guide data, and the same Name picks the
            ' guide text on the next line.
            Dim htsFixGuideData As Data2025.HtsFixGuideData = htsFixGuideLogicGW.GetGuideData(userContext, Name)

            lblKoteiGuide.Text = htsFixGuideData.GetGuideinfo(Name)
            ' Family and size come from HtsCommon rather than the designer, so the guide label
            ' matches the shared settings.
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            ' With no input data, the split calculation is skipped, so a page opened without data
            ' still shows its guide.
            If HtsShinkokushoYoteiInputData IsNot Nothing Then
                '事業所分割の計算
                HtsJigyoshoBunkatsuCalcLogic()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前画面情報の取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            '画面チェック処理
            If Not PageCheck() Then
                ' When the check fails, the data is not saved, the F9 key stays as it is, and True
                ' is returned. An exception ends in the Catch, which returns True as well.
                Return True
            End If

            '画面保存処理
            PageSave()
            ' F9 is turned off only after a successful check and save; PageAfterSelect turns it
            ' back on the next time the page is shown.
            SetF9KeyDisable()
            ' False is returned only on this path, the only one on which PageSave has run.
            Return False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' 画面選択処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' Reset before the combo is rebuilt. Selecting index 0 below raises
            ' SelectedIndexChanged, and with PreIndex at -1 that handler skips GetData. Otherwise
            ' the stored row would be overwritten with whatever the editors still hold.
            PreIndex = -1

            '計算処理
            CalcControl()

            SetcboToDoFuKen()

            ' No row is selected when there is no office info or the combo is empty. Setting
            ' SelectedIndex to 0 on an empty combo would throw. Otherwise row 0 is selected: with
            ' three rows, index 0 is chosen and SetData shows the first row.
            If HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count = 0 Then
            ElseIf cboToDoFuKen.Items.Count = 0 Then
            Else
                cboToDoFuKen.SelectedIndex = 0
            End If

            ActiveControl = txtD1ZennenShotokuwariTotal

            ' Enabled states are set after SetData has filled the editors, and before F9 is turned
            ' back on.
            SetEnabled()

            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前画面チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        ' The base check returns True on an error, this page False: an error keeps the page.
        If MyBase.PageCheck Then
            Return False
        End If

        'エラー項目を初期化
        ClearErrorField(Me)

        Dim mesInfo As New Framework.Data.MessageInfoData
        Dim msgInfoLogicGW As Framework.UI.ServiceGateway.FwkMessageInfoLogicGW = New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW

        ' A row must be chosen only when the combo has items; an empty combo passes. Text of only
        ' spaces trims to "" and counts as empty, so the error message for key
        ' Hts_Err_TodofukenErr is shown and the check fails.
        If (0 < cboToDoFuKen.Items.Count AndAlso Trim(cboToDoFuKen.Text) = "") Then
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_TodofukenErr")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 画面保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        '画面データ取得処理
        GetData()

        '計算処理
        CalcControl()
    End Function

    ''' <summary>
    ''' Validatedイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtD3ZennenFukakachiwariTotal.Validated,
                txtD1ZennenShihonwariKazei.Validated,
                txtD3ZennenFukakachiwariKazei.Validated,
                txtD3ZennenShihonwariTotal.Validated,
                txtD3ZennenShihonwariKazei.Validated,
                txtD1ZennenFukakachiwariTotal.Validated,
                txtD1ZennenFukakachiwariKazei.Validated,
                txtD1NofuJigyoZeiFukakachiGaku.Validated,
                txtD1NofuJigyoZeiShihonGaku.Validated,
                txtD3NofuJigyoZeiFukakachiGaku.Validated,
                txtD3NofuJigyoZeiShihonGaku.Validated,
                txtD1ZennenFukakachiwariZeiritsu.Validated,
                txtD1ZennenShihonwariZeiritsu.Validated,
                txtD3ZennenFukakachiwariZeiritsu.Validated,
                txtD3ZennenShihonwariZeiritsu.Validated,
                txtD3ZennenShotokuwariZeiritsu.Validated,
                txtD3ShotokuwariZeiritsu.Validated,
                txtD3ShotokuwariKazei.Validated,
                txtD3NofuJigyoZeiShunyuGaku.Validated,
                txtD3NofuJigyoZeiShotokuwariGaku.Validated,
                txtD3ZennenShunyuwariZeiritsu.Validated,
                txtD3ZennenShunyuwariKazei.Validated,
                txtD3ZennenShunyuwariTotal.Validated,
                txtD3ZennenShotokuwariShotokuGaku.Validated,
                txtD3ZennenShotokuwariTotal.Validated,
                txtZennenMeisaiTodofukenKifuKojoGaku.Validated,
                txtZennenJigyoTokuteiKifuKojoGaku.Validated,
                txtD1ZennenShotokuwariShotokuZeigaku.Validated,
                txtSozeiKojogaku.Validated,
                txtKasokeiriKojogaku.Validated,
                txtD1ShotokuwariZeiritsu.Validated,
                txtD1ShotokuwariKazei.Validated,
                txtZennenSozeiJoyaku.Validated,
                txtZennenKasouKeiri.Validated,
                txtZennenMeisaiSozeiJoyaku.Validated,
                txtZennenMeisaiForeignShotokuKojoGaku.Validated,
                txtZennenMeisaiKasouKeiri.Validated,
                txtZennenMeisaiGaikokuHojinKojo.Validated,
                txtZennenMeisaiHojinzeiWarigaku.Validated,
                txtZennenMeisaiHojinzeiKobetu.Validated,
                txtZennenMeisaiHojinzeiKobetuKakko.Validated,
                txtD1ZennenShotokuwariShotokuGaku.Validated,
                txtD1ZennenShotokuwariTotal.Validated,
                txtZennenMeisaiTokubetsuTorimodoshiKojoGaku.Validated,
                txtD1NofuJigyoZeiShotokuwariGaku.Validated,
                txtD1ZennenShihonwariTotal.Validated

        ' One handler serves every input editor; DirectCast throws if the sender is not a
        ' JalnorexNumericEditor, and that exception ends in the Catch below.
        Try
            Dim txt As Framework.UI.JalnorexNumericEditor = DirectCast(sender, Framework.UI.JalnorexNumericEditor)
            ' The Modified flag limits recalculation to real edits, so tabbing through a field
            ' without typing does not run CalcBeppyo.
            If txt.Modified Then

                CalcBeppyo()

                ' Cleared only after CalcBeppyo succeeds. If the calculation throws, the flag
                ' stays set, and the next Validated on that field calculates again.
                txt.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the input handler, for the result editors, which must be
    ''' JalnorexResultNumericEditor for the cast to succeed.
    ''' </summary>
    Private Sub ResultNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtD3ZennenShunyuwariZeigaku.Validated,
                txtD3ZennenShotokuwariShotokuZeigaku.Validated,
                txtZennenMeisaiNoufuHojinzei.Validated,
                txtD3ZennenFukakachiwariZeigaku.Validated,
                txtD3ZennenShihonwariZeigaku.Validated,
                txtD1ZennenFukakachiwariZeigaku.Validated,
                txtD1ZennenShihonwariZeigaku.Validated

        Try
            Dim txt As Framework.UI.JalnorexResultNumericEditor = DirectCast(sender, Framework.UI.JalnorexResultNumericEditor)
            If txt.Modified Then

                CalcBeppyo()

                txt.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enterイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtD3ZennenShunyuwariZeigaku.Enter,
                txtD3ZennenShotokuwariShotokuZeigaku.Enter,
                txtZennenMeisaiNoufuHojinzei.Enter,
                txtD3ZennenFukakachiwariZeigaku.Enter,
                txtD3ZennenShihonwariZeigaku.Enter,
                txtD1ZennenFukakachiwariZeigaku.Enter,
                txtD1ZennenShihonwariZeigaku.Enter

        Try
            ' Runs when focus enters a result editor; the Leave handler calls DisabledFunction, so
            ' the two calls bracket the time focus sits on these editors.
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leaveイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtD3ZennenShunyuwariZeigaku.Leave,
                txtD3ZennenShotokuwariShotokuZeigaku.Leave,
                txtZennenMeisaiNoufuHojinzei.Leave,
                txtD3ZennenFukakachiwariZeigaku.Leave,
                txtD3ZennenShihonwariZeigaku.Leave,
                txtD1ZennenFukakachiwariZeigaku.Leave,
                txtD1ZennenShihonwariZeigaku.Leave

        Try
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 振替結果項目の上書きチェック時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultEditor_OverWriteCheckedChanged() _
        Handles txtD3ZennenShunyuwariZeigaku.OverWriteCheckedChanged,
                txtD3ZennenShotokuwariShotokuZeigaku.OverWriteCheckedChanged,
                txtZennenMeisaiNoufuHojinzei.OverWriteCheckedChanged,
                txtD3ZennenFukakachiwariZeigaku.OverWriteCheckedChanged,
                txtD3ZennenShihonwariZeigaku.OverWriteCheckedChanged,
                txtD1ZennenFukakachiwariZeigaku.OverWriteCheckedChanged,
                txtD1ZennenShihonwariZeigaku.OverWriteCheckedChanged

        Try
            ' While IsSettingData is True, overwrite changes return at once without recalculating.
            If IsSettingData Then Exit Sub

            '上書きが選択された場合
            If UIUtil.GetResultTextState(ActiveControl) = UIUtil.TextState.OverWrite Then

                CalcBeppyo()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 都道府県選択変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboToDoFuKen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        Try
            ' The index is -1 after the combo is cleared, and no row should be read or loaded
            ' then.
            If cboToDoFuKen.SelectedIndex = -1 Then
                Exit Sub
            End If

            ' GetData runs while PreIndex still holds the row on screen, and before it is updated.
            ' Example: row 0 is shown and the user picks row 2. Row 0's screen values are written
            ' back first, then PreIndex becomes 2 and SetData loads row 2.
            If PreIndex <> -1 Then
                GetData()
            End If

            ' Updated between GetData and SetData, so PreIndex names the row now on screen.
            PreIndex = cboToDoFuKen.SelectedIndex

            SetData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下時検証処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown()
        Try
            ' The toggle does nothing unless F5 is enabled.
            If Not UclBaseFunction.F5Enabled Then Exit Sub
            ' Only a focused result editor has its overwrite state flipped; focus on any other
            ' control leaves F5 with no effect here.
            If TypeOf ActiveControl Is Framework.UI.JalnorexResultNumericEditor Then
                DirectCast(ActiveControl, Framework.UI.JalnorexResultNumericEditor).IsOverWrite = Not DirectCast(ActiveControl, Framework.UI.JalnorexResultNumericEditor).IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub SetcboToDoFuKen()
        ' Both the text and the item list are cleared. With no items, SelectedIndex becomes -1,
        ' which the selection handler ignores.
        cboToDoFuKen.Clear()
        cboToDoFuKen.Items.Clear()

        With ShinkokushoYoteiInputData.HtsYoteiDofukenSono2JiyoData

            ' One item is added per data row, in order, so combo index i names row i. With an
            ' empty list the range 0 To -1 runs no iterations and the combo stays empty.
            For i As Integer = 0 To .M_HtsYoteiDofukenSono2Jiyo.Count - 1
                If 0 < .M_HtsYoteiDofukenSono2Jiyo.Count Then
                    cboToDoFuKen.Items.Add(.M_HtsYoteiDofukenSono2Jiyo(i).TodofukenName)
                End If
            Next
        End With
    End Sub
End Class

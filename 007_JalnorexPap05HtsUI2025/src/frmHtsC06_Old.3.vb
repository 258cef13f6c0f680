' Drives one page of a corporate tax return input tree: it loads the page's text boxes from a
' shared input-data object, fixes which amount fields are editable or skipped by tab from the
' corporation and filing categories, and writes edits back with a recalculation. The page base
' calls PageAfterSelect when the page is shown and PageBeforeSelect when leaving, and
' PageBeforeSelect chains PageCheck, CalcControlHtsC06 and PageSave in that order. The Load
' handler runs once and sets the initial field states and lookup guides. The shared Enter and
' Leave handlers toggle the F5 key's overwrite-switch label for result fields.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.UIUtil

Partial Public Class frmHtsC06_Old
    Inherits Hts.UI2025.frmHtsTreePageBase

    '修正申告区分

    '提出先GuideObserver

    '２ページから呼ばれているフラグ

    ''' <summary>
    ''' HTS申告書入力データオブジェクト
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException if HtsData holds another type, and yields Nothing
            ' when HtsData is Nothing, which the Nothing checks in PageAfterSelect and PageSave
            ' rely on.
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' Runs once when the page loads; the field states set here stay in force until later code
    ''' changes them, so the branches below decide each field's starting state.
    ''' </summary>
    Private Sub frmHtsC06_Old_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ComboBox設定
        SetcboToDoFuKen()
        'Function
        EnabledFunction()

        ' Enabling is set before the category-driven overrides below, which can then change
        ' individual fields.
        SetEnable()


        ' Each of the three furigana objects is tied to its name text box by SetCausesImeEvent
        ' with True.
        Me.HojinFurigana.SetCausesImeEvent(txtHeadHojin, True)
        Me.DaihyoFurigana.SetCausesImeEvent(txtHeadDaiName, True)
        Me.KeiriSekininshaFurigana.SetCausesImeEvent(txtHeadKeiriName, True)

        'ヘッダー部分に現在の西暦を追加する
        lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, HtsCommon.GetDefaultEra(UserContext))

        '修正申告区分(修正申告であればTrue)
        If Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
            ShinkokuKbnShusei.Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn) Then
            ' syuseiSinkoku stays at its prior value unless the first basic-info row's ShinkokuKbn
            ' matches ShinkokuKbnShusei.
            syuseiSinkoku = True
        End If

        ' Both categories are read from the first basic-info row only and drive every field-state
        ' branch below.
        Dim shinkokuKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn '申告区分
        Dim HojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn '法人区分


        ' The Then branch is empty by design of the test: only when basic info exists and the
        ' corporation category equals HojinKbnHutsu are the four interim fields left as they are;
        ' any other category disables them.
        If Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
                HojinKbnHutsu.Equals(HojinKbn) Then
        Else
            Framework.UI.UIUtil.SetEnable(txtChukanFukakachiGaku, False, UIUtil.TextState.Enabled)
            Framework.UI.UIUtil.SetEnable(txtChukanShihonGaku, False, UIUtil.TextState.Enabled)
            Framework.UI.UIUtil.SetEnable(lblChukanFukakachiGaku, False, UIUtil.TextState.Enabled)
            Framework.UI.UIUtil.SetEnable(lblChukanShihonGaku, False, UIUtil.TextState.Enabled)
        End If

        '法人番号
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2016/01/01") Then
            ' Fiscal years starting before 2016-01-01 get a disabled corporate number field and no
            ' value is loaded into it.
            Me.lblHojinNumber.Enabled = False
            Framework.UI.UIUtil.SetEnable(Me.txtHojinNumber, False, UIUtil.TextState.ToHankaku)
        Else
            ' Otherwise the number is copied from the first client-info row before the field is
            ' enabled.
            HtsCommon.SetNValue(Me.txtHojinNumber, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).HojinNumber)
            Me.lblHojinNumber.Enabled = True
            Framework.UI.UIUtil.SetEnable(Me.txtHojinNumber, True, UIUtil.TextState.ToHankaku)
        End If

        '２－０２．納税地の所轄税務署長
        If (Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
                HojinKbnHutsu.Equals(HojinKbn)) OrElse HojinKbnIryo.Equals(HojinKbn) Then
            ' txtKingaku13a is editable and reachable by Tab for the HojinKbnHutsu or HojinKbnIryo
            ' categories; the HojinKbnIryo test is not guarded by the basic-info Nothing check.
            SetResultTextState(Me.txtKingaku13a, UIUtil.TextState.Enabled)
            Me.txtKingaku13a.TabStop = True
        Else
            ' Any other category puts the field in the ToHankaku state and removes it from the Tab
            ' order.
            SetResultTextState(Me.txtKingaku13a, UIUtil.TextState.ToHankaku)
            Me.txtKingaku13a.TabStop = False
        End If

        '２－１．納税地の所轄税務署長に納付する利子税額の計算
        '２－１－１　利子税額（第二十六号様式別表四若しくは別表十二（六）の三十一の計）
        If "1".Equals(shinkokuKbn) Then
            ' Only filing category "1" makes this field editable; "0", "2" or any other value
            ' leaves it out of the Tab order.
            SetResultTextState(Me.txtKingaku13b, UIUtil.TextState.Enabled)
            Me.txtKingaku13b.TabStop = True
        Else
            SetResultTextState(Me.txtKingaku13b, UIUtil.TextState.ToHankaku)
            Me.txtKingaku13b.TabStop = False
        End If


        '２－０６．納税地の所轄税務署長
        If (Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
                HojinKbnHutsu.Equals(HojinKbn)) OrElse HojinKbnIryo.Equals(HojinKbn) Then
            ' Same category rule as txtKingaku13a, applied to txtKingaku19a.
            SetResultTextState(Me.txtKingaku19a, UIUtil.TextState.Enabled)
            Me.txtKingaku19a.TabStop = True
        Else
            SetResultTextState(Me.txtKingaku19a, UIUtil.TextState.ToHankaku)
            Me.txtKingaku19a.TabStop = False
        End If

        '２－１．納税地の所轄税務署長に納付する利子税額の計算
        '２－１－１　利子税額（第二十六号様式別表四若しくは別表十二（六）の三十一の計）
        If "1".Equals(shinkokuKbn) Then
            ' Same filing-category rule as txtKingaku13b, applied to txtKingaku19b.
            SetResultTextState(Me.txtKingaku19b, UIUtil.TextState.Enabled)
            Me.txtKingaku19b.TabStop = True
        Else
            SetResultTextState(Me.txtKingaku19b, UIUtil.TextState.ToHankaku)
            Me.txtKingaku19b.TabStop = False
        End If

        '２－６－２　４の十五の項の金額のうち東京国税局管轄分があるときの金額
        If "1".Equals(shinkokuKbn) Then
            ' txtToukiChihohoujin follows the filing category alone, with no corporation-category
            ' test.
            SetResultTextState(Me.txtToukiChihohoujin, UIUtil.TextState.Enabled)
            Me.txtToukiChihohoujin.TabStop = True
        Else
            SetResultTextState(Me.txtToukiChihohoujin, UIUtil.TextState.ToHankaku)
            Me.txtToukiChihohoujin.TabStop = False
        End If

        '２－３．納税地の所轄税務署長に納付する延滞税額の計算
        '２－３－１　延滞税額（第二十六号様式別表五（二）の五十三の計。以下「別表五（二）」という。）
        If (Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
                HojinKbnHutsu.Equals(HojinKbn)) OrElse HojinKbnIryo.Equals(HojinKbn) Then
            ' Nested test: for HojinKbnHutsu or HojinKbnIryo with filing category other than "1",
            ' txtZeigaku47b is left in whatever state it already had; for example HojinKbnHutsu
            ' with "0" changes nothing here.
            If "1".Equals(shinkokuKbn) Then
                SetResultTextState(Me.txtZeigaku47b, UIUtil.TextState.Enabled)
                Me.txtZeigaku47b.TabStop = True
            End If
        Else
            ' Every other corporation category forces txtZeigaku47b to ToHankaku and drops it from
            ' the Tab order.
            SetResultTextState(Me.txtZeigaku47b, UIUtil.TextState.ToHankaku)
            Me.txtZeigaku47b.TabStop = False
        End If

        '２－４．納税地の所轄税務署長に納付する過少申告加算税等の計算
        '２－４－１　過少申告加算税等
        If (Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing AndAlso _
                HojinKbnHutsu.Equals(HojinKbn)) OrElse HojinKbnIryo.Equals(HojinKbn) Then
            ' Mirror of the previous block: for HojinKbnHutsu or HojinKbnIryo, filing categories
            ' "0" and "2" lock txtZeigaku47a, while "1" leaves it untouched; other corporation
            ' categories make it editable.
            If "0".Equals(shinkokuKbn) OrElse _
            "2".Equals(shinkokuKbn) Then
                SetResultTextState(Me.txtZeigaku47a, UIUtil.TextState.ToHankaku)
                Me.txtZeigaku47a.TabStop = False
            End If
        Else
            ' Example: a category that is neither HojinKbnHutsu nor HojinKbnIryo lands here
            ' regardless of filing category and gets an editable, Tab-reachable field.
            SetResultTextState(Me.txtZeigaku47a, UIUtil.TextState.Enabled)
            Me.txtZeigaku47a.TabStop = True
        End If


        ' The tax-office guide is bound to the container form and writes its selection into
        ' txtHeadZeiJimusho.
        ZeimuJimushoGuide.ParentForm = Me.ParentForm

        ' Both flags are switched off before the title and target are assigned.
        ZeimuJimushoGuide.IsViewConnect = False
        ZeimuJimushoGuide.IsAddGuide = False

        ZeimuJimushoGuide.GuideTitle = KomosakiBankGuideTitle
        ZeimuJimushoGuide.TargetControl = Me.txtHeadZeiJimusho

        ' The eLTAX submission guide is configured with its title and target box first.
        With Me.guiEltaxTeishutsusaki
            .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle
            .TargetControl = Me.txtEltaxTeishutsusakiGuide
        End With

        ' The observer is built after the guide's title and target are set, so it receives the
        ' guide already configured.
        Me.guiTeishutsusakiObserver = New HtsGuideObserver(Me, Me.guiEltaxTeishutsusaki)


    End Sub

    ''' <summary>
    ''' Runs each time this page is selected in the tree; isPageAfterSelect is True for the duration
    ''' so other handlers can tell the values are being loaded by code.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            '２Fからロードされている場合
            isPageAfterSelect = True

            ' The cast throws if the parent is not frmHtsShinkokushoInput; False here pairs with
            ' the True passed when leaving in PageBeforeSelect.
            CType(ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)

            ' With no input data or no C06 data the whole load is skipped, but focus and F9 are
            ' still set below.
            If Not ShinkokushoInputData Is Nothing AndAlso _
               Not ShinkokushoInputData.HtsC06Data Is Nothing Then
                ' The full recalculation runs before any value is shown, so SetData displays
                ' freshly computed results.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                UpdateZeiritsuChangeCheckData()

                'Function
                EnabledFunction()


                ' The first prefecture entry is preselected only when office rows exist and the
                ' combo was filled by SetcboToDoFuKen.
                If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 AndAlso _
                   cboToDoFuKen.Items.Count <> 0 Then
                    cboToDoFuKen.SelectedIndex = 0
                End If

                '----------------eLTAX対応-------------
                If ShinkokushoInputData.HtsC06Data.M_HtsC06.Count > 0 Then
                    With ShinkokushoInputData.HtsC06Data
                        ' Each C06 row missing either eLTAX code gets both codes looked up from
                        ' its own prefecture code; rows with both codes present are left alone.
                        For i As Integer = 0 To .M_HtsC06.Count - 1
                            If .M_HtsC06(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC06(i).IsEltaxZeimuJimushoCodeNull Then
                                Dim data As New GuideResultData
                                ' Guide data is built from the taxpayer tax-item info and eLTAX
                                ' office data held on the input object.
                                data.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                            ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                                            ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                            ZeimokuKbn, .M_HtsC06(i).TodofukenCode)

                                '地方公共団体eLTAX事務所署コードを取得
                                If data.GuideView.Tables(0).Rows.Count = 2 Then 'MAX＝2となる。
                                    ' Codes are copied only when the guide table has exactly 2
                                    ' rows, and they come from the second row (index 1), Code into
                                    ' the local-government code and NarrowCode into the office
                                    ' code; any other row count leaves both codes null.
                                    .M_HtsC06(i).NEltaxChihoKokyoCode = data.GuideView.Tables(0).Rows(1).Item("Code")
                                    .M_HtsC06(i).NEltaxZeimuJimushoCode = data.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                                End If
                            End If
                        Next
                    End With
                End If

                '画面に設定
                SetData()
            End If
            ' Focus goes to the header number box whether or not data was loaded.
            txtHeadSeiri.Select()

            SetF9KeyEnable()

            ' The flag is cleared on both the normal path and in the Catch block, so an exception
            ' cannot leave it stuck at True.
            isPageAfterSelect = False

        Catch ex As Exception
            isPageAfterSelect = False
            ' Errors are shown to the user and not rethrown, so page selection continues.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True to keep the user on this page when PageCheck finds an error; otherwise it falls
    ''' through and returns the Boolean default False, which also happens after a caught exception.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Validation comes first so nothing is calculated or saved for an invalid page.
            If PageCheck() Then Return True

            '計算処理(仕方がない)
            CalcControlHtsC06()

            'Function
            DisabledFunction()

            ' PageSave calls GetData and then CalcControlHtsC06 again, so the calculation runs
            ' once before and once after the screen values are read back.
            PageSave()

            SetF9KeyDisable()

            ' True here pairs with the False passed in PageAfterSelect.
            CType(ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(True)

        Catch ex As Exception
            ' Caught errors are shown and the function returns False, so the page change is not
            ' blocked by the exception.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

    ''' <summary>
    ''' Reads the screen into the data object and recalculates; with no input data nothing happens.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        If Not ShinkokushoInputData Is Nothing Then
            'データの取得
            GetData()

            CalcControlHtsC06()
        End If

        ' Nothing converts to False for a Boolean return, so this always returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' True means an error was found and reported; the base class check runs first and
    ''' short-circuits.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        If MyBase.PageCheck Then
            Return True
        End If

        '事業所コンボの判定
        If cboToDoFuKen.Items.Count > 0 AndAlso Trim(cboToDoFuKen.Text) = "" Then
            ' A blank prefecture selection is an error only when the combo has entries; an empty
            ' combo passes.
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_TodofukenErr")
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Only a cancelled close re-enables the function keys and calls the base; a non-cancelled
    ''' close does neither.
    ''' </summary>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)

        If isCancel Then
            'Function
            EnabledFunction()
            MyBase.PageCloseAfter(isCancel)
        End If

    End Sub

    ''' <summary>
    ''' Shared Enter handler for the header text boxes and amount fields; it reads the focused
    ''' control through ActiveControl rather than sender and decides whether F5 shows the overwrite
    ''' switch.
    ''' </summary>
    Private Sub txtHeadShumoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadShumoku.Enter, _
                                                                                           txtHeadDaiFuri.Enter, _
                                                                                           txtHeadHojinFuri.Enter, _
                                                                                           txtHeadDaiName.Enter, _
                                                                                           txtHeadKeiriName.Enter, _
                                                                                           txtZeiritsu42.Enter, _
                                                                                           txtZeiritsu40.Enter, _
                                                                                           txtZeiritsu38.Enter, _
                                                                                           txtZeiritsu36.Enter, _
                                                                                           txtZeiritsu35.Enter, _
                                                                                           txtZeiritsu34.Enter, _
                                                                                           txtKingaku09.Enter, _
                                                                                           txtZeigaku25.Enter, _
                                                                                           txtZeigaku27.Enter, _
                                                                                           txtKingaku18.Enter, _
                                                                                           txtHonjinZei08.Enter, _
                                                                                           txtZeirishiName.Enter, _
                                                                                           txtHeadAddress1.Enter, _
                                                                                           txtHeadAddress2.Enter, _
                                                                                           txtHeadHojin.Enter, _
                                                                                           txtShotokuwariZeiritsu.Enter, _
                                                                                           txtZeigaku50.Enter, _
                                                                                           txtZeigaku51.Enter, _
                                                                                           txtZeigaku52.Enter, _
                                                                                           txtZeigaku47b.Enter, _
                                                                                           txtZeigaku47a.Enter, _
                                                                                           txtKingaku21.Enter, _
                                                                                           txtKanpuchukanNofuGaku.Enter, _
                                                                                           txtHeadTel.Enter, _
                                                                                           txtZeirishiTel.Enter, _
                                                                                           txtKeiriSekininshaFurigana.Enter, _
                                                                                           txtKimatsuShihonto.Enter, _
                                                                                           txtJimushoName.Enter, _
                                                                                           txtKingaku18a.Enter, _
                                                                                           txtKampuKinyuShitenName.Enter, _
                                                                                           txtKampuKinyuBankName.Enter, _
                                                                                           txtKampuKinyuYokinName.Enter, _
                                                                                           txtKampuKinyuKozaNumber.Enter

        ' The seven named result fields exit without enabling F5 when their state is ToHankaku or
        ' Enabled; any other state falls through to the F5 setup.
        Select Case Me.ActiveControl.Name
            Case txtKingaku21.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtKingaku21)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtKingaku21)) Then Exit Sub

            Case txtKanpuchukanNofuGaku.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtKanpuchukanNofuGaku)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtKanpuchukanNofuGaku)) Then Exit Sub

            Case txtZeigaku47a.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtZeigaku47a)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtZeigaku47a)) Then Exit Sub

            Case txtZeigaku47b.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtZeigaku47b)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtZeigaku47b)) Then Exit Sub

            Case txtZeigaku50.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtZeigaku50)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtZeigaku50)) Then Exit Sub

            Case txtZeigaku51.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtZeigaku51)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtZeigaku51)) Then Exit Sub

            Case txtZeigaku52.Name
                If UIUtil.TextState.ToHankaku.Equals(GetResultTextState(txtZeigaku52)) Then Exit Sub
                If UIUtil.TextState.Enabled.Equals(GetResultTextState(txtZeigaku52)) Then Exit Sub

            ' Controls not named above, including plain text boxes, go through the general
            ' result-editor test.
            Case Else
                ' TryCast gives Nothing for controls that are not JalnorexResultNumericEditor, so
                ' those controls always reach the F5 setup below.
                Dim resultEditor As Framework.UI.JalnorexResultNumericEditor = TryCast(Me.ActiveControl, Framework.UI.JalnorexResultNumericEditor)

                If resultEditor IsNot Nothing Then
                    ' txtZeigaku25 and txtZeigaku27 never get F5 while out of the Tab order,
                    ' whatever their result state.
                    If New String() {"txtZeigaku25", "txtZeigaku27"}.Contains(resultEditor.Name) AndAlso Not resultEditor.TabStop Then Exit Sub

                    ' Example: a result editor in the ToHankaku state, like txtZeigaku47a after
                    ' Load for category HojinKbnHutsu with filing category "0", exits here with F5
                    ' left off.
                    Dim state As UIUtil.TextState = GetResultTextState(resultEditor)
                    If UIUtil.TextState.ToHankaku.Equals(state) Then Exit Sub
                    If UIUtil.TextState.Enabled.Equals(state) Then Exit Sub
                End If
        End Select

        ' Reached only when no exit above applied; the label and enabled flag are cleared again by
        ' the Leave handler.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub


    ''' <summary>
    ''' Shared Leave handler wired to the same controls as the Enter handler, so F5 is reset
    ''' whenever focus leaves any of them.
    ''' </summary>
    Private Sub txtZeirisiShomei_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadDaiName.Leave, _
                                                                                                txtHeadDaiFuri.Leave, _
                                                                                                txtHeadHojinFuri.Leave, _
                                                                                                txtHeadShumoku.Leave, _
                                                                                                txtHeadKeiriName.Leave, _
                                                                                                txtZeiritsu42.Leave, _
                                                                                                txtZeiritsu40.Leave, _
                                                                                                txtZeiritsu38.Leave, _
                                                                                                txtZeiritsu36.Leave, _
                                                                                                txtZeiritsu35.Leave, _
                                                                                                txtZeiritsu34.Leave, _
                                                                                                txtKingaku09.Leave, _
                                                                                                txtZeigaku25.Leave, _
                                                                                                txtZeigaku27.Leave, _
                                                                                                txtKingaku18.Leave, _
                                                                                                txtHonjinZei08.Leave, _
                                                                                                txtZeirishiName.Leave, _
                                                                                                txtHeadAddress1.Leave, _
                                                                                                txtHeadAddress2.Leave, _
                                                                                                txtHeadHojin.Leave, _
                                                                                                txtShotokuwariZeiritsu.Leave, _
                                                                                                txtZeigaku50.Leave, _
                                                                                                txtZeigaku51.Leave, _
                                                                                                txtZeigaku52.Leave, _
                                                                                                txtKingaku21.Leave, _
                                                                                                txtZeigaku47b.Leave, _
                                                                                                txtZeigaku47a.Leave, _
                                                                                                txtKanpuchukanNofuGaku.Leave, _
                                                                                                txtHeadTel.Leave, _
                                                                                                txtZeirishiTel.Leave, _
                                                                                                txtKeiriSekininshaFurigana.Leave, _
                                                                                                txtKimatsuShihonto.Leave, _
                                                                                                txtJimushoName.Leave, _
                                                                                           txtKingaku18a.Leave, _
                                                                                           txtKampuKinyuShitenName.Leave, _
                                                                                           txtKampuKinyuBankName.Leave, _
                                                                                           txtKampuKinyuYokinName.Leave, _
                                                                                           txtKampuKinyuKozaNumber.Leave


        ' Clearing the label and disabling F5 together undoes the Enter handler's setup even when
        ' it exited early and never set them.
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False

    End Sub

End Class

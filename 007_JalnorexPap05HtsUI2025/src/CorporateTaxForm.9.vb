' Drives one tab of a tax return input form that holds a company's basic information. At load it
' enables, disables, shows or hides inputs based on the client's fiscal-year start date and on
' classification codes in the first basic-info row. While a name is typed, it builds a furigana
' reading from IME results in the shared TmpFurigana buffer. When the user leaves the page,
' PageBeforeSelect checks the page and, if office rows exist, saves it through PageSave, which
' calls GetData and then CalcControlHtsC20. When the user arrives, PageAfterSelect recalculates,
' fills missing eLTAX codes, selects the first municipality and then calls SetData, which runs
' only while a municipality is selected.
Option Explicit On
Option Strict Off
'----------------------------------------------------------------------*
'   機能   :HTS申告書入力 法人税額計算 法人基礎情報タブ 画面クラス
'----------------------------------------------------------------------*
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Hts.Data2025.LinkColumnInfo
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoInput.ZeimokuChoboEntity.ZeimokuInfo
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

#Region "コントロールプロパティ"

    ''' <summary>
    ''' Gives a typed view of the base page's HtsData; because Option Strict is Off, the narrowing
    ''' conversion is checked at run time.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property
#End Region

#Region "フォームLoad"
    Private Sub frmHtsC20_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both section labels take the same era text from the user context, so they follow the
        ' user's default era setting.
        lblShinkokuKiso2.Text = String.Format("１．法人税の{0}", HtsCommon.GetDefaultEra(UserContext))
        lblShinkokuKiso4.Text = String.Format("２．法人税の{0}", HtsCommon.GetDefaultEra(UserContext))


        '事業年度が2016/01/01より前であれば、非表示　2016/01/01以降の場合、表示
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2016/01/01") Then
            ' Fiscal years starting before 2016/01/01 disable the corporate number box; later
            ' years first load it from the first client-info row and then enable it.
            lblHojinNumber.Enabled = False
            UIUtil.SetEnable(txtHojinNumber, False, UIUtil.TextState.Auto)
        Else
            'CB固有情報の法人番号を参照
            HtsCommon.SetNValue(txtHojinNumber, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).HojinNumber)
            lblHojinNumber.Enabled = True
            UIUtil.SetEnable(txtHojinNumber, True, UIUtil.TextState.Auto)
        End If

        '項目表示制御
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2008/03/31") Then
            ' A start date on or before 2008/03/31 shows the old item-2 panel, and a start date
            ' from 2008/04/01 shows the new one.
            pnlKoban2Old.Show()
            pnlKoban2New.Hide()
        ElseIf (DateValue("2008/04/01") <= UserContext.Komonsaki.FromJigyoNendo) Then
            pnlKoban2New.Show()
            pnlKoban2Old.Hide()
        End If

        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn = "0" OrElse ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn = "4" Then
            '繰越欠損控除前段階所得金額　繰越欠損控除額のテキストボックスは「人格のない社団」以外の場合のみ入力可
            txtNofuToukiHojinzeiWarigaku1.ReadOnly = False
            ' Clearing ReadOnly alone would leave the box skipped by Tab and looking read-only, so
            ' the tab stop, formats and window color are set too; the second box gets the same
            ' five settings.
            txtNofuToukiHojinzeiWarigaku1.TabStop = True
            txtNofuToukiHojinzeiWarigaku1.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            txtNofuToukiHojinzeiWarigaku1.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            txtNofuToukiHojinzeiWarigaku1.BackColor = SystemColors.Window

            txtNofuToukiKintoWarigaku1.ReadOnly = False
            txtNofuToukiKintoWarigaku1.TabStop = True
            txtNofuToukiKintoWarigaku1.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            txtNofuToukiKintoWarigaku1.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            txtNofuToukiKintoWarigaku1.BackColor = SystemColors.Window
        End If

        '解散日
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("0") Then
            'なし
            UIUtil.SetEnable(lbKaisaniDate, False, UIUtil.TextState.None)
            ' SeisanHojinKbn "0" disables the dissolution date and "1" or "2" enable it; any other
            ' value leaves the designer's state.
            txtKaisaniDate.Enabled = False
        ElseIf ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("1") OrElse ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("2") Then
            'あり・一括
            UIUtil.SetEnable(lbKaisaniDate, True, UIUtil.TextState.None)
            txtKaisaniDate.Enabled = True
        End If

        ' This runs after the date branches, so every fiscal year gets the new header panel and
        ' the flag set to False.
        IsBeforeSeidoHenkouNendoKbn = False
        pnlHeadNew.Show()
        pnlHeadOld.Hide()

        ' Hooks IME reading capture to the three name boxes so the ResultString handlers below
        ' fire while the user types in them.
        Me.HojinFurigana.SetCausesImeEvent(Me.txtHojinName, True)
        Me.DaihyoFurigana.SetCausesImeEvent(Me.txtDaihyoName, True)
        Me.KeiriSekininshaFurigana.SetCausesImeEvent(Me.txtKeiriSekininshaName, True)

        ' "#0.000" always shows at least one integer digit and three decimals, so 1.5 displays as
        ' 1.500 and 0.25 as 0.250.
        Me.CorpTaxStandardAmount1Editor.DisplayFormat = New NumberDisplayFormat("#0.000", "", "", "-", "", vbNullChar, "")
        Me.CorpTaxStandardAmount2Editor.DisplayFormat = New NumberDisplayFormat("#0.000", "", "", "-", "", vbNullChar, "")

        '市町村名コンボ設定
        SetCboShichosonName()

        'ファンクション・メニューの活性制御
        EnabledFunction()

        nowShikutyouson.EditRow = -1

        ' The guide gets its title and target box before the observer is built from it.
        With guiEltaxTeishutsusaki
            .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()
            .TargetControl = txtEltaxTeishutsusakiGuide
        End With
        guiTeishutsusakiObserver = New HtsGuideObserver(Me, guiEltaxTeishutsusaki)
    End Sub
#End Region

    ''' <summary>
    ''' Entering any of the three name boxes clears the shared buffer, so readings from one box
    ''' never leak into another.
    ''' </summary>
    Private Sub txtString_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKeiriSekininshaName.Enter, txtDaihyoName.Enter, txtHojinName.Enter
        TmpFurigana = ""

    End Sub


    Private Sub HojinFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles HojinFurigana.ResultString
        ' Each IME conversion appends its reading, so converting "A" and then "B" leaves "AB" for
        ' the Leave handler.
        TmpFurigana = TmpFurigana & e.ReadString
    End Sub

    Private Sub txtHojinName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojinName.Leave

        ' The buffered reading is copied only when the furigana box is in result-text state and
        ' still empty, so a reading the user typed or one already loaded is kept.
        If UIUtil.GetResultTextState(txtHojinFurigana) = UIUtil.TextState.ResultText Then

            If txtHojinFurigana.Text = "" Then
                txtHojinFurigana.Text = TmpFurigana
            End If
        End If

    End Sub

    Private Sub DaihyoFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles DaihyoFurigana.ResultString
        TmpFurigana = TmpFurigana & e.ReadString
    End Sub

    Private Sub txtDaihyoName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDaihyoName.Leave

        ' Same rule as for the corporate name, applied to the representative's reading.
        If UIUtil.GetResultTextState(txtDaihyoFrigana) = UIUtil.TextState.ResultText Then

            If txtDaihyoFrigana.Text = "" Then
                txtDaihyoFrigana.Text = TmpFurigana
            End If
        End If

    End Sub

    Private Sub KeiriSekininshaFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles KeiriSekininshaFurigana.ResultString
        TmpFurigana = TmpFurigana & e.ReadString
    End Sub

    Private Sub txtHeadKeiriName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKeiriSekininshaName.Leave

        ' Same rule again for the accountant's reading.
        If UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.ResultText Then

            If txtKeiriSekininshaFurigana.Text = "" Then
                txtKeiriSekininshaFurigana.Text = TmpFurigana
            End If
        End If

    End Sub

#Region "ページ選択前イベント"
    ''' <summary>
    ''' ページ選択前処理.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Any failure is shown as an error message instead of being raised. The function has no
        ' Return, so it gives its default False on every path.
        Try

            'チェック処理
            PageCheck()

            'ファンクションの制御を行う
            DisabledFunction()

            '選択先の自治体分類区分がM_HtsJigyoshoInfo0件の時は、
            '遷移前処理の保存処理はしない
            If (ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0) Then
                'データ保持
                PageSave()
            End If


            ' F9 is disabled when leaving and enabled again at the end of PageAfterSelect.
            Me.SetF9KeyDisable()

            '控除別税率表示ボタンフォーム閉じる
            CType(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(True)

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(message, ex))
        End Try

    End Function
#End Region

#Region "ページ選択後イベント"
    ''' <summary>
    ''' ページ選択後処理.
    ''' </summary>
    ''' <remarks>
    ''' ページ選択後のイベント発生時に呼ばれます。
    ''' </remarks>
    Protected Overrides Sub PageAfterSelect()

        'ファンクション・メニューの活性制御
        Call EstablishFunctionButtonRitsuInyo()

        Try
            ' Set for the whole body and cleared in Finally, so it is reset even when a step
            ' throws.
            isPageAfterSelect = True
            ' AndAlso binds tighter than OrElse, so this reads (data exists AndAlso C20 details
            ' exist) OrElse office details exist.
            If ShinkokushoInputData IsNot Nothing AndAlso ShinkokushoInputData.HtsC20MeisaiData IsNot Nothing OrElse ShinkokushoInputData.HtsC20JigyoshoMeisaiData IsNot Nothing _
                Then

                ' All amounts are recalculated before the controls are filled, so the page shows
                ' current results.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                UpdateZeiritsuChangeCheckData()

                '選択先の自治体分類区分がM_HtsJigyoshoInfo0件の時は、明細を1件目に設定しない
                If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 _
                    AndAlso cboShichosonName.Items.Count <> 0 Then
                    '市町村名コンボの1件目選択（保存処理で1件目の市町村コード選択するため）
                    cboShichosonName.SelectedIndex = 0
                End If

                If ShinkokushoInputData.HtsC20MeisaiData IsNot Nothing AndAlso ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count > 0 Then
                    With ShinkokushoInputData.HtsC20MeisaiData
                        Dim row As Integer
                        For row = 0 To .M_HtsC20Meisai.Count - 1
                            'e-Tax対応の新項目（市町村）を後付で追加したため、過去データに値が入っていない場合がある
                            If .M_HtsC20Meisai(row).IsEltaxChihoKokyoCodeNull() OrElse .M_HtsC20Meisai(row).IsEltaxZeimuJimushoCodeNull() Then
                                Dim guideData As New GuideResultData()
                                ' MidB takes the first five bytes of the municipality code, not
                                ' five characters, as the lookup key.
                                guideData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                                                         ShinkokushoInputData.DssELtaxZeimuJimushoData, TaxCategoryCode, _
                                                                                                         MidB(.M_HtsC20Meisai(row).ShikuchosonCode, 1, 5))
                                ' Codes are copied only when the list has exactly two rows, taking
                                ' the second one; with any other count both values stay null.
                                If guideData.GuideView.Tables(0).Rows.Count = 2 Then
                                    .M_HtsC20Meisai(row).NEltaxChihoKokyoCode = guideData.GuideView.Tables(0).Rows(1)("Code")
                                    .M_HtsC20Meisai(row).NEltaxZeimuJimushoCode = guideData.GuideView.Tables(0).Rows(1)("NarrowCode")
                                End If
                            End If
                        Next row
                    End With
                End If

                'データのセット
                SetData(True)
                'ファンクション・メニューの活性制御
                EnabledFunction()
            End If

            '特殊なコントロールセットに伴う画面制御
            SetEnabled()
            ' These run even when the data block above was skipped, so control states are always
            ' refreshed.
            SetVisible()
            Me.SetF9KeyEnable()

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isPageAfterSelect = False

        End Try

    End Sub
#End Region


#Region "ページ選択後前イベント"
    ''' <summary>
    ''' ページ選択後前処理.
    ''' </summary>
    ''' <remarks>
    ''' 客観チェック実施前に登録処理をし、エラーチェックのみを行う。
    ''' エラーがあっても、ページ遷移は行う。
    ''' </remarks>
    Protected Overrides Function PageSave() As Boolean

        Try

            ' Controls are read back into the data before the page calculation runs, so the
            ' calculation sees the user's latest input. The function returns its default False.
            If ShinkokushoInputData IsNot Nothing Then

                GetData()
                Me.CalcControlHtsC20()
            End If

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Function
#End Region

#Region "処理後イベント"
    ''' <summary>
    ''' 処理後処理.
    ''' </summary>
    ''' <remarks>
    ''' 処理後「Visible」および「Enabled」の設定を行います。
    ''' </remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)

        ' Only a cancelled close calls the base handler and re-enables the functions; otherwise
        ' nothing happens here.
        If isCancel Then
            Call MyBase.PageCloseAfter(isCancel)

            'ファンクション・メニューの活性制御
            EnabledFunction()
        End If

    End Sub
#End Region


#Region "データをセットします"
    ''' <summary>
    ''' データをセットします。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        ' Set while values are pushed into controls and cleared afterwards. When no municipality
        ' is selected (SelectedIndex is -1), none of the set calls run.
        IsSettingData = True

        '選択先の自治体分類区分がM_HtsJigyoshoInfo0件の時は、
        '選択先の自治体データセット処理及び自治体単独の明細データのセット処理を行わない
        If (cboShichosonName.SelectedIndex >= 0) Then

            '基本情報データのセット
            Call SetDataBasicInfo()

            'CB固有情報データのセット
            Call SetDataCmmKomonsakiInfo()

            '地方用基本情報データのセット
            Call SetDataChihoBasicInfo()

            'CB固有情報_経理担当者INFOデータのセット
            Call SetDataCmmKomonsakiKeiriTantosha()

            'HTS_C20明細データのセット
            Call SetDataHtsC20Meisai(isPageSelect)

            'HTS_C20事業所明細データのセット
            Call SetDataHtsC20JigyoshoMeisai()

            'HTS_B00_共通データのセット
            Call SetDataHtsB010Common()

            'B05x01データのセット
            Call SetDataB05x01()

            'CB固有情報_処理区分データのセット
            Call SetDataCmmKomonsakiShoriKbn()

        End If

        ' Cleared only after all nine set calls finish in order.
        IsSettingData = False
    End Sub
#End Region


End Class

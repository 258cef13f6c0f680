' Drives one page of a tree-paged input form. On entry it runs a server-side calculation over the
' page's data and redraws the screen. On exit it recalculates, copies the screen back into the
' shared result data and turns F9 off. Entry runs PageAfterSelect, the gateway's CalcControl,
' HtsCommon.SetCalcData, UpdateZeiritsuChangeCheckData, SetData and SetF9KeyEnable, in that order.
' Exit runs PageBeforeSelect, CalcControlHtsY06x04x03, PageSave and SetF9KeyDisable. Each edit
' box's Validated handler calls CalcBeppyoHtsY06x04x03 only when that box's Modified flag is set,
' then clears the flag.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI
Imports CBUtil = Common2.Data.CommonBaseUtil
Imports CBUI = Common2.UI.CommonBaseUI
Imports Common2.Data

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region " 変数宣言 "

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' 画面の初期化処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="resData">共通データ</param>
    ''' <remarks>現年度予定額単価・数量入力ページ（簿冊Ｂ）</remarks>
    Public Overrides Sub Initialize(userContext As UserContextData, resData As ResultData)
        ' The base initialization runs first and the user context is stored next, so both are done
        ' even if loading the guide text below fails.
        MyBase.Initialize(userContext, resData)
        ' 画面のユーザコンテキストにデータを渡して保存
        Me.UserContext = userContext

        '工程ガイド
        Try
            ' The guide label setup sits in its own Try, so a failure here only shows a message
            ' and does not undo or abort the initialization above.
            Dim htsDataCtrl As New ServiceGateway2025.HtsFixGuideLogicGW
            ' The guide data is fetched with the form's Name, and the same Name picks the text out
            ' of it on the next line, so the label text depends on this form's Name.
            Dim fixGuideData As HtsFixGuideData = htsDataCtrl.GetGuideData(userContext, Me.Name)
            Me.lblKoteiGuide.Text = fixGuideData.GetGuideinfo(Me.Name)
            ' The font family and size come from HtsCommon rather than the designer, so the label
            ' is restyled every time Initialize runs.
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())
        Catch ex As Exception
            ' The exception is reported and swallowed, so the page still opens with whatever the
            ' label held before.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 申告書予定入力の実績データを取得
    ''' </summary>
    Private ReadOnly Property ShinkokushoYoteiInputResultData() As HtsShinkokushoYoteiInputResultData
        Get
            ' Returns whatever HtsShinkokushoYoteiInputData returns, under the result-data type;
            ' every method below reads and writes the page's data through this property.
            Return HtsShinkokushoYoteiInputData
        End Get
    End Property

    ''' <summary>
    ''' 次ページ
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The whole entry path is gated on the M_HtsY06x04x03 table having at least one row.
            ' With zero rows no calculation runs, SetData is not called and F9 is not enabled, so
            ' the controls keep their previous contents.
            If 0 < ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03.Count Then
                Dim cbCtrl As New ServiceGateway2025.HtsY06x04x03CalcLogicGW
                Dim calcDs As DataSet = New DataSet()
                ' The entire result data is converted to a DataSet and sent to CalcControl. The
                ' DataSet it returns replaces the empty one created on the line above. For
                ' example, a page with one M_HtsY06x04x03 row passes the count check (0 < 1) and
                ' reaches this call.
                calcDs = cbCtrl.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoYoteiInputResultData))
                ' The calculated values must be copied into the result data before SetData runs,
                ' because SetData fills the controls from that data; reversing the order would
                ' show values from before the calculation.
                HtsCommon.SetCalcData(calcDs, ShinkokushoYoteiInputResultData)
                ' The returned DataSet is needed only for the copy above, so it is disposed and
                ' the local references are cleared right after SetCalcData.
                calcDs.Dispose()
                calcDs = Nothing
                cbCtrl = Nothing

                ' The rate-change check data is updated before SetData, so the controls are filled
                ' only after both the calculation results and this update are in place.
                Me.UpdateZeiritsuChangeCheckData()
                ' Fills the controls with IsSettingData set to True, so Validated handlers and
                ' other code can tell programmatic filling apart from user edits.
                Me.SetData()

                ' F9 is enabled only after a successful calculation and redraw. PageBeforeSelect
                ' disables it again when the user leaves the page.
                Me.SetF9KeyEnable()

            End If
        Catch ex As Exception
            ' Any failure in the calculation, copy or redraw is shown and swallowed. Steps after
            ' the failing one are skipped, so F9 may stay disabled.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前ページ
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' The page is recalculated before PageSave copies the screen into the result data. If
            ' this call throws, the save and the F9 disable below are both skipped and only the
            ' error message appears.
            CalcControlHtsY06x04x03()
            PageSave()

            '別のツリーに移動したときはF9キー操作を無効にする
            Me.SetF9KeyDisable()
        Catch ex As Exception
            ' Errors are reported here and not rethrown, so page navigation is not stopped by an
            ' exception from the calculation or the save.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 一次保存
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' With no result data there is nothing to write into, so GetData is skipped and the
            ' screen contents are not saved.
            If ShinkokushoYoteiInputResultData IsNot Nothing Then
                '画面の内容を取得し実績データに保存
                Me.GetData()
            End If
        Catch ex As Exception
            ' A failure while reading the controls is shown and swallowed, so the result data may
            ' be only partly updated.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtShuJugyoshaTotal_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShuJugyoshaTotal.Validated
        ' The Modified check keeps the recalculation from running when focus merely passes through
        ' the box. The flag is cleared only after CalcBeppyoHtsY06x04x03 returns, so an exception
        ' from the calculation leaves it set and the next Validated tries again.
        If txtShuJugyoshaTotal.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtShuJugyoshaTotal.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal01_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal01.Validated
        ' Same Modified gate as the handler above. These per-box handlers have no Try, so an
        ' exception from CalcBeppyoHtsY06x04x03 propagates out of the Validated event.
        If txtJugyoshaTotal01.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal01.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal02_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal02.Validated
        ' Each JugyoshaTotal box has its own handler with the identical gate, recalculation and
        ' reset. Changing the reaction to an edit means changing every one of these subs.
        If txtJugyoshaTotal02.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal02.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal03_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal03.Validated
        ' Recalculation covers the whole page, not just this box, so editing any single box may
        ' change several displayed values.
        If txtJugyoshaTotal03.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal03.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal04_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal04.Validated
        ' Validated fires only after validation succeeds, so a box whose validation is cancelled
        ' never reaches this recalculation.
        If txtJugyoshaTotal04.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal04.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal05_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal05.Validated
        ' Like the other JugyoshaTotal boxes, the flag reset follows the calculation, so each edit
        ' triggers exactly one recalculation when focus leaves the box.
        If txtJugyoshaTotal05.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal05.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal06_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal06.Validated
        If txtJugyoshaTotal06.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal06.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal07_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal07.Validated
        ' Same gate and reset, for the seventh JugyoshaTotal box.
        If txtJugyoshaTotal07.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal07.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialShuOverNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialShuOverNengaku.Validated
        ' The SpecialShu boxes use the same handler shape as the JugyoshaTotal boxes, while their
        ' matching Calc boxes are handled together by txtInput_Validated.
        If txtSpecialShuOverNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialShuOverNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtTsuki08_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuki08.Validated
        ' txtTsuki08 triggers the same full-page recalculation as the total boxes around it.
        If txtTsuki08.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtTsuki08.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal08_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal08.Validated
        If txtJugyoshaTotal08.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal08.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialShuOverTsukiUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialShuOverTsukiUp.Validated
        ' Up/Down pairs such as TsukiUp and TsukiDown each have their own handler, so editing
        ' either box of the pair recalculates independently.
        If txtSpecialShuOverTsukiUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialShuOverTsukiUp.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialShuOverTsukiDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialShuOverTsukiDown.Validated
        If txtSpecialShuOverTsukiDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialShuOverTsukiDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal09_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal09.Validated
        ' Same gate and reset, for the ninth JugyoshaTotal box.
        If txtJugyoshaTotal09.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal09.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialShuUnderTsukiUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialShuUnderTsukiUp.Validated
        If txtSpecialShuUnderTsukiUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialShuUnderTsukiUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialShuUnderNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialShuUnderNengaku.Validated
        ' Same gate and reset for the SpecialShuUnder yearly-amount box, matching its Over
        ' counterpart above.
        If txtSpecialShuUnderNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialShuUnderNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal10.Validated
        If txtJugyoshaTotal10.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal10.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialShuUnderTsukiDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialShuUnderTsukiDown.Validated
        If txtSpecialShuUnderTsukiDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialShuUnderTsukiDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal11_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal11.Validated
        ' Same gate and reset, for the eleventh JugyoshaTotal box.
        If txtJugyoshaTotal11.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal11.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuOverTsukiUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuOverTsukiUp.Validated
        ' The SpecialJu group starts here. It adds KuUp/KuDown boxes to the Tsuki boxes, each with
        ' its own gated handler.
        If txtSpecialJuOverTsukiUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuOverTsukiUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuOverKuUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuOverKuUp.Validated
        If txtSpecialJuOverKuUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuOverKuUp.Modified = False
        End If
    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal12_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal12.Validated
        If txtJugyoshaTotal12.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal12.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuOverNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuOverNengaku.Validated
        ' Same gate and reset for the SpecialJuOver Nengaku box.
        If txtSpecialJuOverNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuOverNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuOverTsukiDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuOverTsukiDown.Validated
        If txtSpecialJuOverTsukiDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuOverTsukiDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuOverKuDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuOverKuDown.Validated
        ' Same gate and reset for the SpecialJuOver KuDown box.
        If txtSpecialJuOverKuDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuOverKuDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal13_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal13.Validated
        If txtJugyoshaTotal13.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal13.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuUnderTsukiUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuUnderTsukiUp.Validated
        If txtSpecialJuUnderTsukiUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuUnderTsukiUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuUnderKuUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuUnderKuUp.Validated
        ' Same gate and reset for the SpecialJuUnder KuUp box.
        If txtSpecialJuUnderKuUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuUnderKuUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal14_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal14.Validated
        If txtJugyoshaTotal14.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal14.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuUnderNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuUnderNengaku.Validated
        ' Same gate and reset for the SpecialJuUnder Nengaku box.
        If txtSpecialJuUnderNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuUnderNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuUnderTsukiDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuUnderTsukiDown.Validated
        If txtSpecialJuUnderTsukiDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuUnderTsukiDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtSpecialJuUnderKuDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpecialJuUnderKuDown.Validated
        ' Same gate and reset for the SpecialJuUnder KuDown box.
        If txtSpecialJuUnderKuDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtSpecialJuUnderKuDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal15_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal15.Validated
        If txtJugyoshaTotal15.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal15.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal16_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal16.Validated
        ' Same gate and reset, for the sixteenth JugyoshaTotal box.
        If txtJugyoshaTotal16.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal16.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherDofukenNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherDofukenNengaku.Validated
        ' The OtherDofuken boxes start here, with the same gated recalculation as the Special
        ' groups.
        If txtOtherDofukenNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherDofukenNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherDofukenTsuki_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherDofukenTsuki.Validated
        If txtOtherDofukenTsuki.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherDofukenTsuki.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal17_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal17.Validated
        If txtJugyoshaTotal17.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal17.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialOverTsukiUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialOverTsukiUp.Validated
        ' The OtherSpecial group mirrors the SpecialJu layout: Tsuki, Ku and Nengaku boxes, each
        ' with its own handler.
        If txtOtherSpecialOverTsukiUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialOverTsukiUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialOverKuUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialOverKuUp.Validated
        If txtOtherSpecialOverKuUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialOverKuUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialOverNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialOverNengaku.Validated
        If txtOtherSpecialOverNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialOverNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal18_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal18.Validated
        ' Same gate and reset, for the eighteenth JugyoshaTotal box.
        If txtJugyoshaTotal18.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal18.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialOverTsukiDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialOverTsukiDown.Validated
        If txtOtherSpecialOverTsukiDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialOverTsukiDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialOverKuDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialOverKuDown.Validated
        If txtOtherSpecialOverKuDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialOverKuDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal19_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal19.Validated
        If txtJugyoshaTotal19.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal19.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialUnderTsukiUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialUnderTsukiUp.Validated
        ' Same gate and reset for the OtherSpecialUnder TsukiUp box.
        If txtOtherSpecialUnderTsukiUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialUnderTsukiUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialUnderKuUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialUnderKuUp.Validated
        If txtOtherSpecialUnderKuUp.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialUnderKuUp.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal20_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal20.Validated
        If txtJugyoshaTotal20.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal20.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialUnderNengaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialUnderNengaku.Validated
        ' Same gate and reset for the OtherSpecialUnder Nengaku box.
        If txtOtherSpecialUnderNengaku.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialUnderNengaku.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialUnderTsukiDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialUnderTsukiDown.Validated
        If txtOtherSpecialUnderTsukiDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialUnderTsukiDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtOtherSpecialUnderKuDown_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSpecialUnderKuDown.Validated
        ' Same gate and reset for the OtherSpecialUnder KuDown box.
        If txtOtherSpecialUnderKuDown.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtOtherSpecialUnderKuDown.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal21_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal21.Validated
        If txtJugyoshaTotal21.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal21.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal22_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal22.Validated
        ' Same gate and reset, for the twenty-second JugyoshaTotal box.
        If txtJugyoshaTotal22.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal22.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtJugyoshaTotal23_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJugyoshaTotal23.Validated
        ' The last per-box handler. Any new input box needs its own sub like this or an entry in
        ' the Handles list of txtInput_Validated, or edits to it will not recalculate.
        If txtJugyoshaTotal23.Modified Then
            CalcBeppyoHtsY06x04x03()
            txtJugyoshaTotal23.Modified = False
        End If

    End Sub

    ''' <summary>別表Ⅳ(3)へ</summary>
    Private Sub txtInput_Validated(sender As System.Object, e As System.EventArgs) Handles txtSpecialShuOverCalcUp.Validated, txtSpecialShuOverCalcDown.Validated, txtSpecialShuUnderCalcUp.Validated, txtSpecialShuUnderCalcDown.Validated, txtSpecialJuOverCalcUp.Validated, txtSpecialJuOverCalcDown.Validated, txtSpecialJuUnderCalcUp.Validated, txtSpecialJuUnderCalcDown.Validated, txtOtherDofukenCalc.Validated, txtOtherSpecialOverCalcUp.Validated, txtOtherSpecialOverCalcDown.Validated, txtOtherSpecialUnderCalcUp.Validated, txtOtherSpecialUnderCalcDown.Validated
        ' One handler serves all the Calc boxes listed in Handles. It works out which box was
        ' edited from sender instead of naming each control.
        Try
            ' Every control listed in Handles must be a JalnorexResultNumericEditor. Any other
            ' sender type throws InvalidCastException, which the catch below reports.
            Dim resultNumericEditor As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            ' The same Modified gate as the per-box handlers, applied to whichever editor raised
            ' the event.
            If resultNumericEditor.Modified Then
                '別表Ⅳ(3)へ
                CalcBeppyoHtsY06x04x03()
                ' The flag is reset only after the calculation succeeds. If the calculation
                ' throws, the catch below runs and the flag stays set.
                resultNumericEditor.Modified = False
            End If
        Catch ex As System.Exception
            ' Unlike the per-box handlers, failures here are caught. The message is built with
            ' HtsCommon.GetErrorMessage, not the raw text that the page methods above show.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 画面にデータをセットする
    ''' </summary>
    Private Sub SetData()
        'データセット中フラグON
        IsSettingData = True

        '****************************************************
        'ページごとのメソッド(画面クリア&データセット)を呼ぶ
        '****************************************************
        SetDataY06x04x03()

        'データセット中フラグOFF
        IsSettingData = False
    End Sub

#End Region

End Class

' This partial form class handles the page that computes the filed tax amount and its special
' deductions inside a tree of pages. Before the user leaves the page, PageBeforeSelect runs the
' checks, then GetData and CalcControl. After the page is selected, every figure is recalculated
' without limits and redisplayed through SetData. When an edited amount field is validated with
' its Modified flag set, CalcBeppyo recalculates and the flag is cleared. Two result editors also
' have an overwrite mode, which F5 toggles through ActiveControl; F5 is labelled and enabled while
' one of them has focus.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library

'********************************************************************************
'機能：申告税額の計算フォーム
'********************************************************************************
Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase


#Region "内部変数"
#Region "プロパティ"
    ''' <summary>国税申告書入力データのプロパティ</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType leaves a Nothing HtsData as Nothing and throws InvalidCastException for any
            ' other type, so callers test the result for Nothing before using it.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property
    ''' <summary>基本情報データのプロパティ</summary>
    Private ReadOnly Property BasicInfoData() As HtsBasicInfoData
        Get
            ' Dereferences ShinkokushoInputData without a check, so reading this while HtsData is
            ' Nothing raises NullReferenceException.
            Return ShinkokushoInputData.HtsBasicInfoData
        End Get
    End Property
    ''' <summary>特別控除データのプロパティ</summary>
    Private Property TokubetsuKojoMeisaiData() As HtsTokubetsuKojoMeisaiData
        Get
            Return ShinkokushoInputData.HtsTokubetsuKojoMeisaiData
        End Get
        Set(ByVal value As HtsTokubetsuKojoMeisaiData)
            ' The setter replaces the whole special-deduction object held by the shared input data
            ' rather than changing its fields.
            ShinkokushoInputData.HtsTokubetsuKojoMeisaiData = value
        End Set
    End Property
#End Region
#End Region

#Region "継承メソッド"
#Region "PageSave ページ保存処理メソッド"
    ''' <summary>ページ保存処理メソッド</summary>
    ''' <returns>True：チェックエラー、False：正常</returns>
    ''' <remarks>ページ保存処理を行う</remarks>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' With no input data there is nothing to gather or recalculate, so saving is skipped
            ' and the function returns its default False.
            If ShinkokushoInputData Is Nothing Then
                Exit Try
            End If

            '画面内の情報をデータ保持クラスに保持して最新化する
            GetData()
            '計算処理
            CalcControl()
        Catch ex As Exception
            ' The exception is shown to the user and then swallowed, so the caller still receives
            ' False and page navigation continues.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Function
#End Region

#Region "PageCheck ページチェック処理メソッド"
    ''' <summary>ページチェック処理メソッド</summary>
    ''' <returns>True：チェックエラー、False：正常</returns>
    ''' <remarks>ページチェック処理を行う</remarks>
    Protected Overrides Function PageCheck() As Boolean
        Dim bError As Boolean

        ' The base class checks run first; when they report no error, execution falls off the end
        ' and the function returns the default False.
        bError = MyBase.PageCheck()

        '項目チェック
        'エラーがあったらTrueを返す
        If bError = True Then Return True

    End Function
#End Region

#Region "PageBeforeSelect ページ選択イベント実行前処理メソッド"
    ''' <summary>ページ選択イベント実行前処理メソッド</summary>
    ''' <returns>True：実行前に戻る、False：通常どおり</returns>
    ''' <remarks>ページ選択イベントの１つ前に実行する処理を定義する</remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            'チェック処理
            If PageCheck() = True Then
                ' Returning True keeps the user on this page, and the save below is skipped, so
                ' input that failed the checks is never gathered or recalculated.
                Return True
            End If
            '保存処理
            PageSave()

            ' F9 is disabled once the page has been saved for leaving; PageAfterSelect enables it
            ' again when a page is shown.
            SetF9KeyDisable()
        Catch ex As Exception
            ' On an exception the function returns False, so the page change still goes ahead.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Function
#End Region

#Region "PageAfterSelect ページ選択イベント実行後処理メソッド"
    ''' <summary>ページ選択イベント実行後処理メソッド</summary>
    ''' <remarks>ページ選択イベントの後に実行する処理を定義する</remarks>
    Protected Overrides Sub PageAfterSelect()
        Try

            ' The recalculation must come before SetData, so the list it builds shows the freshly
            ' recomputed amounts rather than stale ones.
            If Not (ShinkokushoInputData Is Nothing) Then
                '制限をしない再計算処理（決算書取込時を考慮して、すべて再計算する）
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                '一覧を作成する
                SetData()
            End If

            ' Runs even when there is no input data, so F9 is enabled either way.
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region
#End Region

#Region "イベント処理"
#Region "SpecialDeductionForm_Load フォームロード"
    ''' <summary>画面読込時処理</summary>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception raised during load is reported through the same error-message path as the
        ' other handlers.
        Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region

#Region "ResultNumericEditor_Validated 値確定時の処理"
    ''' <summary>JalnorexResultNumericEditorの値確定時の処理</summary>
    Private Sub ResultNumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtTokiHojinzeigaku.Validated, _
        txtChushoTokuteiKeieiKojoKojoKanogakuToki.Validated

        Try

            ' While IsSettingData is True this handler does nothing, so no recalculation is
            ' started for these two editors in that state.
            If IsSettingData Then Exit Try

            ' The two result editors use JalnorexResultNumericEditor, which supports
            ' overwrite. All other amount fields are cast to JalnorexNumericEditor in the
            ' handlers below.
            Dim ctl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)
            ' Modified is cleared after recalculating, so validating again without a new edit, for
            ' example by tabbing through, does not trigger another CalcBeppyo.
            If ctl.Modified Then
                CalcBeppyo()
                ctl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region

#Region "txtTokiKojoKanogaku_Validated 値確定時の処理（当期控除額）"
    ''' <summary>当期控除額の確定時の処理</summary>
    Private Sub txtTokiKojoKanogaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtOkinawaKikaishutokuKojoKanogakuToki.Validated, _
        txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Validated, _
        txtKokkasenryakuKikaishutokuKojoKanogakuToki.Validated, _
        txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Validated, _
        txtNinteiKokyoKifuKojoKanogakuToki.Validated, _
        txtFukkoSangyoKoyoKojoKanogakuToki.Validated, _
        txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Validated, _
        txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Validated, _
        txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Validated, _
        txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Validated, _
        txtNinteiKodoJohoSetsubiKojoKanogakuToki.Validated, _
        txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Validated, _
        txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Validated, _
        txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Validated, _
        txtSangyoKyosoryokuHandotaiKojoKanogakuToki.Validated, _
        txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Validated
        Try

            ' The cast assumes every wired control is a JalnorexNumericEditor; any other sender
            ' raises an exception, which the Catch below turns into a message.
            Dim ctl As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)
            If ctl.Modified Then
                CalcBeppyo()
                ctl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region

#Region "txtChokaKoseigaku_Validated 値確定時の処理（当期の超過算入額）"
    ''' <summary>当期の超過算入額の確定時の処理</summary>
    Private Sub txtChokaKoseigaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtOkinawaKikaishutokuChokaKoseigakuToki.Validated, _
        txtChushoKikaishutokuChokaKoseigakuToki.Validated, _
        txtKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki.Validated, _
        txtKokkasenryakuKikaishutokuChokaKoseigakuToki.Validated, _
        txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Validated, _
        txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Validated, _
        txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Validated, _
        txtSpecialShikenkenkyuhiChokaKoseigakuToki.Validated, _
        txtShikenkenkyuhiChokaKoseigakuToki.Validated, _
        txtNinteiKokyoKifuChokaKoseigakuToki.Validated, _
        txtFukkoSangyoKoyoChokaKoseigakuToki.Validated, _
        txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Validated, _
        txtChushoShikenkenkyuhiChokaKoseigakuToki.Validated, _
        txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Validated, _
        txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Validated, _
        txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Validated, _
        txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Validated, _
        txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Validated, _
        txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Validated, _
        txtKyuyoChokaKoseigakuToki.Validated, _
        txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Validated, _
        txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Validated
        Try

            ' CalcBeppyo takes no argument, so the sender matters only for reading and clearing
            ' its own Modified flag.
            Dim ctl As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)
            If ctl.Modified Then
                CalcBeppyo()
                ctl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region

#Region "txtSpecialKojogaku_Validated 値確定時の処理（同等額）"
    ''' <summary>同等額の確定時の処理</summary>
    Private Sub txtSpecialKojogaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Validated, _
        txtFukkoSangyoKikaiShutokuSpecialKojogakuToki.Validated, _
        txtFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei.Validated, _
        txtJigyoTekioSetsubiSpecialKojogakuKoritsukaToki.Validated, _
        txtJigyoTekioSetsubiSpecialKojogakuKurinobeToki.Validated, _
        txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Validated, _
        txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Validated, _
        txtFukkoSangyoKoyoSpecialKojogakuToki.Validated, _
        txtNinteiKokyoKifuSpecialKojogakuToki.Validated, _
        txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Validated, _
        txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Validated, _
        txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Validated, _
        txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Validated, _
        txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Validated, _
        txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Validated, _
        txtOkinawaKikaishutokuSpecialKojogakuToki.Validated, _
        txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Validated, _
        txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Validated, _
        txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Validated, _
        txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Validated, _
        txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Validated
        Try

            ' Covers both current-period and prior-period-total amounts; each of them reruns the
            ' same CalcBeppyo when edited.
            Dim ctl As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)
            If ctl.Modified Then
                CalcBeppyo()
                ctl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "ResultNumericEditor_Enter 値入力可能コントロールフォーカス時処理"
    ''' <summary>JalnorexResultNumericEditorのフォーカス入手時の処理</summary>
    Private Sub ResultNumericEditor_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtTokiHojinzeigaku.Enter, _
        txtChushoTokuteiKeieiKojoKojoKanogakuToki.Enter
        Try
            ' F5 becomes the overwrite toggle only while one of the two result editors has focus;
            ' the Leave handler below undoes this.
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "ResultNumericEditor_Leave 値入力可能コントロールフォーカス離脱時処理"
    ''' <summary>JalnorexResultNumericEditorのフォーカス喪失時の処理</summary>
    Private Sub ResultNumericEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtTokiHojinzeigaku.Leave, _
        txtChushoTokuteiKeieiKojoKojoKanogakuToki.Leave
        Try
            ' Clearing the label and disabling F5 on leave means focus on any other control leaves
            ' F5 unavailable.
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "ResultNumericEditor_OverWriteCheckedChanged 上書き切替時処理"
    ''' <summary>上書き初期化時の処理</summary>
    Private Sub ResultNumericEditor_OverWriteCheckedChanged() Handles _
        txtTokiHojinzeigaku.OverWriteCheckedChanged, _
        txtChushoTokuteiKeieiKojoKojoKanogakuToki.OverWriteCheckedChanged
        Try
            ' Mirrors the Validated guard, so a change to the overwrite state made while
            ' IsSettingData is True causes no recalculation.
            If IsSettingData Then Exit Try

            ' The event carries no sender, so the handler assumes the editor whose overwrite state
            ' changed is the focused one; if focus is elsewhere the cast throws and the error is
            ' shown.
            Dim ctl As JalnorexResultNumericEditor = CType(Me.ActiveControl, JalnorexResultNumericEditor)
            ' Switching overwrite off recalculates so the editor returns to a computed value;
            ' switching it on skips recalculation, leaving the amount the user typed.
            If ctl.IsOverWrite = False Then
                CalcBeppyo()
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "MyF5KeyDown F5キー押下"
    ''' <summary>
    ''' F5キー押下時の処理
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown

        Try
            ' Within this class F5 is enabled only in the Enter handler of the two result editors,
            ' so the active control is expected to be one of them; pressing F5 flips its overwrite
            ' mode.
            Dim ctl2 As JalnorexResultNumericEditor = CType(Me.ActiveControl, JalnorexResultNumericEditor)
            ctl2.IsOverWrite = Not ctl2.IsOverWrite

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region

#End Region


End Class

' Serves as the base page of the tree input form. On Load, each page takes the user context and
' the input data from its parent form and sizes its guide label font. It also offers a confirm
' button and an F9 preview. The confirm button closes the parent on the last page and moves on
' otherwise. F9 saves the page, runs four calculation gateways in sequence over the input data and
' sends the result to every report class listed in ReportClassName. PageCloseAfter turns F9 back
' on after a cancel when report classes are set, and PageCheck and PageClose return True to stop
' the action.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <remarks>
''' 説　明：TreePageBaseのベースクラス
''' </remarks>
<Framework.Library.Attribute.ClassVersion("10.0.0")> _
Partial Public Class frmHtsShinkokushoYoteiInputTreePageBase
    Inherits TreePageBase2

    'Data
    Protected HtsShinkokushoYoteiInputData As HtsShinkokushoYoteiInputResultData
    ''' <summary>
    ''' Set by Initialize; MyF9KeyDown passes it to every calculation gateway and to the report
    ''' calls.
    ''' </summary>
    Protected UserContext As UserContextData

    Public Sub New()
        MyBase.New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

#Region "フォーム初期化"

    Private mUclBaseFunction As JalnorexFunctionControl
    Protected Property UclBaseFunction() As JalnorexFunctionControl
        Set(ByVal Value As JalnorexFunctionControl)
            mUclBaseFunction = Value
        End Set
        Get
            ' Looked up by name on the parent form the first time it is read, then cached;
            ' Initialize also assigns it directly.
            If mUclBaseFunction Is Nothing Then
                mUclBaseFunction = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            End If
            Return mUclBaseFunction
        End Get
    End Property

    ''' <summary>
    ''' Lets the parent form's F10 handler move focus to this page's confirm button.
    ''' </summary>
    Public ReadOnly Property AffermButton() As JalnorexButton
        Get
            Return btnAffirmation
        End Get
    End Property


    ''' <summary>
    ''' 作成する帳表の名前です。設定してください。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("ページで取り扱う編集クラスを設定または取得します。" + ControlChars.CrLf + "対象帳表の編集クラス名を設定してください。"), _
    Category("Jalnorex")> _
    Public Property ReportClassName() As String()
        Get
            Return _ReportClassName
        End Get
        Set(ByVal Value As String())
            _ReportClassName = Value
        End Set
    End Property
    ''' <summary>
    ''' Each entry becomes one preview output in MyF9KeyDown, and PageCloseAfter turns F9 on only
    ''' when the array has at least one entry.
    ''' </summary>
    Private _ReportClassName As String()

    ''' <summary>
    ''' フォームの初期化処理を行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiInputTreePageBase_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Dim lblGuide As Control

        ' Without a parent form the page skips initialization, so its data fields stay unset
        ' unless Initialize is called directly.
        If Me.ParentForm IsNot Nothing Then
            ' The parent is cast to the input base to fetch the data, and to FormBase to reach
            ' UserContext.
            Me.Initialize(DirectCast(DirectCast(Me.ParentForm, frmHtsShinkokushoYoteiInputTreeInputBase), FormBase).UserContext, DirectCast(Me.ParentForm, frmHtsShinkokushoYoteiInputTreeInputBase).HtsShinkokushoYoteiInputData)

            lblGuide = UIUtil.FindControl(Me, "lblKoteiGuide")

            If lblGuide IsNot Nothing Then
                ' With font-type expansion, or with neither demo mode nor expansion, the guide
                ' uses the base size. Otherwise the base size is multiplied by Magnification, so a
                ' base of 10 with a Magnification of 1.5 becomes 15.
                If SizeChangeController.LoadFontSize(TreeBase) = SizeChangeController.ExpansionType.FontType Then
                    lblGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize(), lblGuide.Font.Style)
                Else
                    If SizeChangeController.IsUISizeDemo OrElse TreeBase.IsExpansion Then
                        lblGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize() * SizeChangeController.Magnification, lblGuide.Font.Style)
                    Else
                        lblGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize(), lblGuide.Font.Style)
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' このクラスをフォーム起動する前に必要な初期化処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="resData">resData:ケース情報などを含むResultDataをセット</param>
    ''' <remarks></remarks> 
    Public Overridable Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)

        ' Any failure, including a resData of another type failing the cast, is shown as a message
        ' rather than rethrown, so the page still opens with whatever had been assigned.
        Try

            'ベースデータの保持
            HtsShinkokushoYoteiInputData = DirectCast(resData, HtsShinkokushoYoteiInputResultData)
            Me.UserContext = userContext

            UclBaseFunction = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 登録イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            Dim p As frmHtsShinkokushoYoteiInputTreeInputBase = DirectCast(Me.ParentForm, frmHtsShinkokushoYoteiInputTreeInputBase)
            ' On the last page the parent form closes without the interruption confirmation; on
            ' any other page it moves to the next page.
            If IsLastPage Then
                '処理中断の確認をせずに、画面を終了する場合に使用してください。
                p.Close()
            Else
                '次のページへ
                p.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' プレビューボタン押下時に呼び出されます
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles Me.F9KeyDown

        ' Snapshot of the input data taken before PageSave; after the preview it is handed back to
        ' HtsCommon.SetCalcData together with the data object.
        Dim p As DataSet
        Dim cInputReports As OutputInfoCollection
        Dim rptController As ReportController
        Dim CalcDs As DataSet
        Dim DofukenCalcLogic As HtsYoteiDofukenCalcLogicGW
        Dim DofukenSono2CalcLogic As HtsYoteiDofukenSono2CalcLogicGW
        Dim cal As HtsY20x03CalcLogicGW
        Dim cal2 As HtsY06x04x03CalcLogicGW
        Dim i As Integer

        Try

            ' F9 presses are ignored until SetF9KeyEnable has turned the key on.
            If Not UclBaseFunction.F9Enabled Then
                Exit Sub
            End If

            'フォームのデータをDataSetに詰める
            p = HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData)

            '入力されている情報を更新
            PageSave()

            '計算をするのに必要なデータを取得するための処理
            DofukenCalcLogic = New HtsYoteiDofukenCalcLogicGW
            DofukenSono2CalcLogic = New HtsYoteiDofukenSono2CalcLogicGW
            cal = New HtsY20x03CalcLogicGW
            cal2 = New HtsY06x04x03CalcLogicGW
            CalcDs = New DataSet

            'フォームのデータから計算してデータを取得する。
            CalcDs = cal2.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))
            CalcDs = DofukenCalcLogic.CalcControl(UserContext, CalcDs)
            CalcDs = DofukenSono2CalcLogic.CalcControl(UserContext, CalcDs)
            CalcDs = cal.CalcControl(UserContext, CalcDs)

            '帳票へ出力する処理
            rptController = New ReportController(Me.ParentForm)

            'データを格納するコレクションの生成
            cInputReports = New OutputInfoCollection

            '印刷する帳表の分だけコレクションにアウトプット情報を追加する
            For i = 0 To Me.ReportClassName.Length - 1
                ' Adds one output per report class name, all fed the same calculated DataSet; an
                ' empty array yields an empty collection.
                cInputReports.add(UserContext, ReportClassName(i), 1, Framework.Report.Engine.ReportSyurui.F9, CalcDs, New HtsReportDataHolderData)
            Next

            'レポート制御のスタート
            rptController.ReportStart(UserContext, OutputSyurui.F10, PrintSyurui.F10, False, cInputReports, False, False)

            'DataSetは不要なので
            CalcDs.Dispose()
            CalcDs = Nothing
            DofukenCalcLogic = Nothing
            cal = Nothing
            cal2 = Nothing

            'フォームのデータを開放
            HtsShinkokushoYoteiInputData.Dispose()
            ' After the report has started, the data object is disposed and then passed with
            ' snapshot p to HtsCommon.SetCalcData.
            HtsCommon.SetCalcData(p, HtsShinkokushoYoteiInputData)

        Catch ex As Exception
            ' An error in any step is turned into text by HtsCommon.GetErrorMessage and shown to
            ' the user instead of being thrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' 画面切り替え時(削除時)の処理
    ''' </summary>
    ''' <returns>True:処理中断  False:削除する</returns>
    ''' <remarks></remarks>
    Public Function PageClose() As Boolean

        'ページ削除時のチェック処理
        Return Me.PageBeforeSelect()

    End Function

    ''' <summary>
    ''' 保存時のチェック処理
    ''' </summary>
    ''' <returns>True:処理中断  False:登録する</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        '入力値チェックを行う
        If Not Me.Validate() Then
            'チェックエラーの場合、終了
            Return True
        End If

        '基本データチェックが終わったので登録ボタンにフォーカスセット
        btnAffirmation.Focus()

    End Function

    ''' <summary>
    ''' F9キーの使用を有効にします
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetF9KeyEnable()
        ' The caption and the enabled flag are set together, though MyF9KeyDown checks only
        ' F9Enabled.
        UclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        UclBaseFunction.F9Enabled = True
    End Sub

    ''' <summary>
    ''' F9キーの使用を無効にします
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetF9KeyDisable()
        ' Leaves the key without a caption, and F9Enabled False makes MyF9KeyDown return at once.
        UclBaseFunction.F9KeyText = ""
        UclBaseFunction.F9Enabled = False
    End Sub

    ''' <summary>
    ''' Close後の一連の処理を行います
    ''' </summary>
    ''' <param name="isCancel">中止であればTrue</param>
    ''' <remarks></remarks>
    Public Overridable Sub PageCloseAfter(ByVal isCancel As Boolean)

        '中止の場合でレポート編集を行っている場合はF9を有効にする
        If isCancel AndAlso ReportClassName IsNot Nothing AndAlso 0 < ReportClassName.Length Then
            ' Example: with isCancel True and ReportClassName holding one name, F9 is enabled.
            ' With isCancel False, or with a Nothing or empty array, the key is left as it is.
            SetF9KeyEnable()
        End If

    End Sub

End Class

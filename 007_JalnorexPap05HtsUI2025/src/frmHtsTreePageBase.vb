' Base for each page shown inside a tree input form. On Load it takes the user context and result
' data from the parent form, finds the parent's function-key control by name, sizes the optional
' fixed-guide label, fills it from the database, and turns off F5. The confirm button advances the
' parent to the next page, or closes it on the last page. F9 commits any pending grid edit, saves
' the page, recalculates a copy of the data, and previews each report named in ReportClassName,
' then refills HtsData from a snapshot taken before the save. PageClose raises the NozeiJyutokin
' flag only while PageBeforeSelect runs.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

<Framework.Library.Attribute.ClassVersionAttribute("10.1.0")> Public Class frmHtsTreePageBase

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>デザイナで配置した部品の初期化処理もここに記載されています。</remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region " 変数宣言 "

#Region "   共通コントロール"

    ''' <summary>
    ''' Both fields are set only by Initialize, which Load calls when a parent form exists; until
    ''' then they are Nothing.
    ''' </summary>
    Protected HtsData As HtsResultData
    Protected UserContext As Framework.Data.UserContextData

    ''' <summary>
    ''' Cached by the UclBaseFunction getter and overwritten by Initialize. Load uses the field
    ''' directly after Initialize has filled it.
    ''' </summary>
    Private mUclBaseFunction As Framework.UI.JalnorexFunctionControl


    ''' <summary>画面表示セ処理中かどうか（条件指定専用） </summary>
    Protected IsSettingData As Boolean = False

#End Region

#Region "   特殊処理"

    ''' <summary>酒税・輸入酒税抜き取引ボタン　押下フラグ</summary>
    Private IsNozeiJyutokin As Boolean = False

    ''' <summary>
    ''' Stays Nothing until set. PageCloseAfter checks for Nothing, but the F9 loop reads Length
    ''' without checking.
    ''' </summary>
    Private _ReportClassName() As String
#End Region

#End Region

#Region " プロパティ "

#Region "   酒税・輸入酒税（抜取除外）拒否ボタン押下"
    ''' <summary>
    ''' 酒税・輸入酒税（抜取除外）拒否ボタン押下 の取得/設定
    ''' </summary>
    ''' <value></value>
    ''' <remarks>
    ''' </remarks>
    Friend Property NozeiJyutokin() As Boolean
        Get
            ' True only for the duration of a PageClose call, unless something sets it through the
            ' setter.
            Return IsNozeiJyutokin
        End Get

        Set(ByVal Value As Boolean)
            IsNozeiJyutokin = Value
        End Set
    End Property
#End Region

#Region "   機能制御ｺﾝﾄﾛｰﾙ取得"
    ''' <summary>
    ''' <para>機能制御ｺﾝﾄﾛｰﾙ</para>
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Protected Property UclBaseFunction As Framework.UI.JalnorexFunctionControl
        Get
            ' Lazy lookup by the control name on ParentForm. If the lookup yields Nothing, the
            ' field stays Nothing and the next Get searches again.
            If mUclBaseFunction Is Nothing Then
                mUclBaseFunction = CType(Framework.UI.UIUtil.FindControl(ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)

            End If

            Return mUclBaseFunction
        End Get
        Set(ByVal Value As Framework.UI.JalnorexFunctionControl)
            mUclBaseFunction = Value

        End Set
    End Property
#End Region

    ''' <summary>
    ''' Gives code outside the page read-only access to the confirm button.
    ''' </summary>
    Public ReadOnly Property AffermButton As Framework.UI.JalnorexButton
        Get
            Return Me.btnAffirmation
        End Get
    End Property


#Region "   帳表編集クラスの名称を取得または設定します。"

    ''' <summary>
    ''' 帳表編集クラスの名称を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    <System.ComponentModel.Description("ページで取り扱う編集クラスを設定または取得します。" & ControlChars.CrLf & _
         "対象帳表の編集クラス名を設定してください。")> _
    <System.ComponentModel.Category("Jalnorex")> _
    Public Property ReportClassName() As String()
        Get
            ' Returns the stored array itself, so callers that change its elements change the
            ' page's list.
            Return _ReportClassName
        End Get
        Set(ByVal Value As String())
            _ReportClassName = Value
        End Set
    End Property

#End Region

#End Region

#Region " Event "

#Region " フォームロード "

    ''' <summary>
    ''' フォーム ロード
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント アーギュメント</param>
    ''' <remarks>
    ''' <para>ロード時処理を実装して下さい.</para>
    ''' </remarks>
    ''' <history>
    '''1.00 2008.01.25 initial
    ''' </history>
    Private Sub frmHtsTreePageBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure during load, including the database guide lookup, is shown as a dialog and
        ' the page stays open.
        Try

            ' Without a parent form, nothing is initialized and HtsData, UserContext and the
            ' function control stay Nothing.
            If Not ParentForm Is Nothing Then

                ' 初期化処理を実行します。
                Initialize(CType(ParentForm, FormBase).UserContext, CType(ParentForm, frmHtsTreeInputBase).HtsData)

                ' 固定ガイド
                Dim guide As Windows.Forms.Control = UIUtil.FindControl(Me, "lblKoteiGuide")

                ' The guide label is optional. Pages without lblKoteiGuide skip both the font
                ' setup and the database query.
                If Not guide Is Nothing Then
                    ' フォームのフォントサイズを読込む 
                    If SizeChangeController.LoadFontSize(TreeBase) = SizeChangeController.ExpansionType.SettingFile Then
                        '固定メッセージのフォントファミリ、サイズを設定する
                        guide.Font = New Drawing.Font(HtsCommon.GetKoteiGuideFontFamily(), _
                                                      HtsCommon.GetKoteiGuideFontSize(), guide.Font.Style)
                    ElseIf SizeChangeController.IsUISizeDemo OrElse TreeBase.IsExpansion Then
                        ' The font is scaled only in demo or expansion mode, and only when
                        ' LoadFontSize did not report a settings file. For example, a base size of
                        ' 9 with Magnification 1.5 gives 13.5.
                        guide.Font = New Drawing.Font(HtsCommon.GetKoteiGuideFontFamily(), _
                                                      HtsCommon.GetKoteiGuideFontSize() * SizeChangeController.Magnification, guide.Font.Style)
                    Else
                        '固定メッセージのフォントファミリ、サイズを設定する
                        guide.Font = New Drawing.Font(HtsCommon.GetKoteiGuideFontFamily(), _
                                                      HtsCommon.GetKoteiGuideFontSize(), guide.Font.Style)
                    End If

                    ' DBにアクセスし、ガイドを取得する
                    Dim fixGuideData As HtsFixGuideData = (New HtsFixGuideLogicGW()).GetGuideData(UserContext, Me.Name)

                    ' The page's own Name is used both to query the guide data and to pick the
                    ' text from it.
                    guide.Text = fixGuideData.GetGuideinfo(Me.Name)
                End If

                ' F5を非活性にする
                mUclBaseFunction.F5Enabled = False

            End If

        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Overrides should call this base version so that HtsData, UserContext and the function
    ''' control are set. Any failure is rethrown wrapped in a Pap05Exception.
    ''' </summary>
    Protected Overridable Sub Initialize(ByVal uContext As Framework.Data.UserContextData, ByVal resData As HtsResultData)

        Try
            'USER内容の保持
            HtsData = resData
            UserContext = uContext
            UclBaseFunction = CType(Framework.UI.UIUtil.FindControl(ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)
        Catch ex As Exception
            Throw New Pap05Exception("初期化 Initializeの処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " 確認ボタンクリック "

    ''' <summary>
    ''' 確認ボタン クリック
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント アーギュメント</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2007.02.01: 閉じるボタンのクリックと統合
    ''' </history>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Throws InvalidCastException if the parent is not a frmHtsTreeInputBase. The wrapped
            ' exception at the end of this handler is rethrown, not shown.
            Dim parent As frmHtsTreeInputBase = CType(ParentForm, frmHtsTreeInputBase)
            ' On the last page the parent closes; on any other page it moves to the next one.
            If IsLastPage Then
                parent.MyClose()
            Else
                parent.MoveNextPage()
            End If

        Catch ex As Exception
            Throw New Pap05Exception("確認ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " F9 キー押下"

    ''' ------------------------------------------------------------------
    ''' <summary>
    ''' F9プレビュー
    ''' </summary>
    ''' <remarks></remarks>
    ''' ------------------------------------------------------------------
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            ' The key event can fire while F9 is disabled, so this check is what stops the
            ' preview.
            If Me.UclBaseFunction.F9Enabled = True Then

                ' Snapshot of the data before the edit commit and save. It is used at the end to
                ' refill HtsData.
                Dim dsBack As DataSet = HtsCommon.ToDataSetShinkokushoData(CType(Me.HtsData, HtsShinkokushoInputData))

                ' Commits an in-progress cell edit on either sheet type, so PageSave sees the
                ' value being typed.
                If TypeOf (Me.ActiveControl) Is JalnorexSheetEx Then
                    CType(Me.ActiveControl, JalnorexSheetEx).KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ChangeLastEdit)
                ElseIf TypeOf (Me.ActiveControl) Is JalnorexMultiRowSheetEx Then
                    CType(Me.ActiveControl, JalnorexMultiRowSheetEx).KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ChangeLastEdit)
                End If

                PageSave()

                ' 全項目再チェック計算ロジックコンポーネント呼び出し
                Dim uGateway As New HtsAllNoLimitCheckCalcLogicGW()
                ' The recalculation runs on a fresh DataSet built from the saved data. Its result
                ' feeds the preview only.
                Dim selectDs As DataSet = uGateway.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(CType(Me.HtsData, HtsShinkokushoInputData)))

                Dim cReport As New Framework.Report.Engine.ReportController(ParentForm)
                Dim oic As New Framework.Report.Engine.OutputInfoCollection
                ' Adds one preview entry per report class name, from index 0 to Length − 1; an
                ' empty array adds none.
                For loopCnt As Integer = 0 To ReportClassName.Length - 1
                    ' プレビューの時には呼出元である自身の計算結果を表示する必要がある為、selectDsを渡す。よって、最終パラメータはnothing
                    oic.add(UserContext, ReportClassName(loopCnt), 1, Framework.Report.Engine.ReportSyurui.PrintPreview, selectDs, Nothing)
                Next

                cReport.ReportStart(UserContext, Framework.Report.Engine.OutputSyurui.PrintPreview, Framework.Report.Engine.PrintSyurui.SyukeiHyou, False, oic, False, False)

                selectDs.Dispose()

                selectDs = Nothing

                ' HtsData is disposed and then refilled from dsBack, so after the preview it holds
                ' the snapshot from before the commit and save.
                CType(Me.HtsData, HtsShinkokushoInputData).Dispose()

                '----------------- DSの戻し処理 -------------------
                HtsCommon.SetCalcData(dsBack, CType(Me.HtsData, HtsShinkokushoInputData))

                '-------------------------------------------------


            End If

        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region


    ''' ------------------------------------------------------------------
    ''' <summary>
    ''' ページを閉じる直前処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' ------------------------------------------------------------------
    Public Function PageClose() As Boolean

        '酒税・輸入酒税（抜取除外）拒否ボタン押下フラグをONにする
        IsNozeiJyutokin = True

        ' The flag is True only while PageBeforeSelect runs, so code reached from that call can
        ' tell a close from other page changes.
        PageClose = PageBeforeSelect()

        '酒税・輸入酒税（抜取除外）拒否ボタン押下フラグをOFFにする
        IsNozeiJyutokin = False

    End Function

#End Region

#Region " 共通メソッド "

#Region "   ページの正誤チェックを行う"

    ''' <summary>
    ''' Returns True only when validation fails while btnAffirmation already has focus. When
    ''' validation fails with focus elsewhere, it moves focus to btnAffirmation and returns False.
    ''' When validation passes, it returns False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        If Not Me.Validate() Then
            '' 単項目チェックNG;入力不正が存在する場合、
            '' ページを破棄せず、フォーカスを移動した後、処理を中止する

            '-------------------------------------------------
            'フォーカスは入力項目上にあるはずだが、フォーカスが動くタブページを
            '開始する場合に於いて、その表示が行われるその前にフォーカスの設定を
            '行うと正しく動作しないというフレームワークのバグ(?)があり、その回避策

            ' InvokeCurrentPageのvalidate発生後に印刷を呼んでいるため
            ' InvokeCurrentPageで設定されたフォーカスを元に戻している
            ' 先に印刷をしていればfocusを設定してなくても元にもどるため、考慮が必要

            If Not Me.ActiveControl Is Nothing AndAlso Me.ActiveControl.Name = "btnAffirmation" Then
                Return True
            Else
                Me.btnAffirmation.Focus()
                Return False
            End If

        End If

        Return False

    End Function

#End Region

#Region "   印刷(F9)キーの使用制御をする"
    Protected Sub SetF9KeyEnable()
        ' Gives the key the preview label and enables it; the F9 handler checks F9Enabled before
        ' acting.
        Me.UclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        Me.UclBaseFunction.F9Enabled = True

    End Sub
    Protected Sub SetF9KeyDisable()
        ' Clears the label before disabling, so a later SetF9KeyEnable is needed to restore both.
        Me.UclBaseFunction.F9KeyText = ""
        Me.UclBaseFunction.F9Enabled = False
    End Sub
#End Region

#Region "   ページを閉じた後の処理(子クラスでのオーバーライドを想定している)"
    ''' <summary>
    ''' ページを閉じた後の処理
    ''' </summary>
    ''' <param name="isCancel"></param>
    ''' <remarks></remarks>
    Public Overridable Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Only a cancelled close re-enables F9, and only when at least one report class name is
        ' set. A normal close does nothing here.
        If isCancel Then
            If Not Me.ReportClassName Is Nothing AndAlso 0 < Me.ReportClassName.Length Then

                'プレビューを使用可能にする
                Me.SetF9KeyEnable()

            End If

        End If

    End Sub
#End Region

#End Region

End Class

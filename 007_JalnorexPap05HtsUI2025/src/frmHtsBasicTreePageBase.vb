' Base user control for each page hosted in frmHtsBasicTreeInputBase. On Load it pulls the user
' context and basic info data from the parent form into Initialize, which derived pages can
' override. Its affirmation button closes the host on the last page and otherwise asks the host to
' move to the next page. Validation failures are reported back through PageCheck.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports System.Windows.Forms
Imports System.Windows.Forms.Form
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersion("1.0.1")> _
Public Class frmHtsBasicTreePageBase

    #Region "フィールド"
    Protected HtsBasicInfoData As Data2025.HtsBasicInfoResultData
    Protected UserContext As UserContextData
    Private mUclBaseFunction As JalnorexFunctionControl
    #End Region

#Region "プロパティ"
    ''' <summary>
    ''' The function control is looked up by name on the parent form only while the cached field is
    ''' Nothing, so later reads reuse the stored control.
    ''' </summary>
    Protected Property UclBaseFunction As JalnorexFunctionControl
        Get
            If mUclBaseFunction Is Nothing Then
                mUclBaseFunction = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            End If
            Return mUclBaseFunction
        End Get
        Set(ByVal value As JalnorexFunctionControl)
            mUclBaseFunction = value
        End Set
    End Property

    Public ReadOnly Property AffermButton As JalnorexButton
        Get
            Return Me.btnAffirmation
        End Get
    End Property

#End Region

#Region "イベント定義"

#End Region

    #Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    #End Region

    #Region "初期処理"
    ''' <summary>
    ''' 入力画面の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub Initialize(ByVal userContext As UserContextData, ByVal resultData As ResultData)
        ' 検索結果の受け渡し
        Me.HtsBasicInfoData = CType(resultData, Data2025.HtsBasicInfoResultData)

        ' ユーザ情報の初期化
        Me.UserContext = userContext

        ' 基底コントロールの共通処理
        UclBaseFunction = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

    End Sub
    #End Region

    #Region "始めるボタン"
    ''' <summary>
    ''' The hosting form must be a frmHtsBasicTreeInputBase. On the last page the button ends the
    ''' tree through the host's Close; otherwise it advances with the host's MoveNext.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            Dim frm As frmHtsBasicTreeInputBase = CType(Me.ParentForm, frmHtsBasicTreeInputBase)

            If Me.IsLastPage Then
                frm.Close()
            Else
                frm.MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

    #Region "Load"
    Private Sub frmHtsBasicTreePageBase_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try

            ' A page without a parent form skips initialization and keeps its fields Nothing. The
            ' parent must be both a FormBase and a frmHtsBasicTreeInputBase, and a mismatched cast
            ' is caught and shown as an error.
            If Me.ParentForm IsNot Nothing Then

                Initialize(CType(Me.ParentForm, FormBase).UserContext, CType(Me.ParentForm, frmHtsBasicTreeInputBase).HtsBasicInfoData)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

    #Region "ページを閉じる処理"

    ''' <summary>
    ''' Returns PageBeforeSelect's answer. If that throws, the message is shown and the function
    ''' ends without Return, yielding False, the default Boolean value.
    ''' </summary>
    Public Function PageClose() As Boolean
        Try
            Return PageBeforeSelect()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    #End Region

    Protected Overrides Function PageCheck() As Boolean
        
        ' Returns True only when Validate reports a failure, after putting focus on the
        ' affirmation button. When validation passes, the function ends without Return and yields
        ' False.
        If Not Me.Validate() Then
            Me.btnAffirmation.Focus()

            '不足項目があります。
            Return True
        End If

    End Function

End Class

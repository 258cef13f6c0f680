' Base page for the pages of a tree-style input form for payment lists. On load it takes the user
' context and the shared input result data from the parent input form. Its properties read and
' write the list, detail, office list and office detail records through that one shared object, so
' every page sees the same data. The confirm button closes the parent form on the last page and
' otherwise asks the parent to show the next page. PageCheck blocks a page move when validation
' fails.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

<ClassVersionAttribute("1.2.0")> _
Public Class frmHtsNoufuListTreePageBase
    Inherits TreePageBase2

    '納付リスト入力結果データ
    Protected HtsNoufuListInputData As HtsNoufuListInputResultData

    ''' <summary>ログインユーザーコンテキスト</summary>
    Protected UserContext As UserContextData

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティ定義"

    ''' <summary>機能制御クラス</summary>
    Private mUclBaseFunction As JalnorexFunctionControl
    ''' <summary>機能制御クラス</summary>
    Protected Property UclBaseFunction() As JalnorexFunctionControl
        Get
            ' The control is looked up on the parent form on first access and then cached;
            ' Initialize also assigns it directly, replacing any cached value.
            If mUclBaseFunction Is Nothing Then
                mUclBaseFunction = CType(UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            End If
            Return mUclBaseFunction
        End Get
        Set(ByVal Value As JalnorexFunctionControl)
            mUclBaseFunction = Value
        End Set
    End Property

    ''' <summary>納付リストデータプロパティ</summary>
    Protected Property NoufuListData() As HtsNoufuListData
        Get
            ' These accessors dereference HtsNoufuListInputData, which only Initialize sets, so
            ' using them before the page has loaded throws a NullReferenceException.
            Return HtsNoufuListInputData.HtsNoufuListData
        End Get
        Set(ByVal Value As HtsNoufuListData)
            HtsNoufuListInputData.HtsNoufuListData = Value
        End Set
    End Property

    ''' <summary>納付リスト明細データプロパティ</summary>
    Protected Property NoufuListMeisaiData() As HtsNoufuListMeisaiData
        Get
            Return HtsNoufuListInputData.HtsNoufuListMeisaiData
        End Get
        Set(ByVal Value As HtsNoufuListMeisaiData)
            HtsNoufuListInputData.HtsNoufuListMeisaiData = Value
        End Set
    End Property

    ''' <summary>事業所リストデータプロパティ</summary>
    Protected Property JigyoListData() As HtsJigyoListData
        Get
            Return HtsNoufuListInputData.HtsJigyoListData
        End Get
        Set(ByVal Value As HtsJigyoListData)
            HtsNoufuListInputData.HtsJigyoListData = Value
        End Set
    End Property

    ''' <summary>事業所リスト明細データプロパティ</summary>
    Protected Property JigyoListMeisaiData() As HtsJigyoListMeisaiData
        Get
            Return HtsNoufuListInputData.HtsJigyoListMeisaiData
        End Get
        Set(ByVal Value As HtsJigyoListMeisaiData)
            HtsNoufuListInputData.HtsJigyoListMeisaiData = Value
        End Set
    End Property

#End Region

#Region "フォームコードの private 関数"

    Private Sub frmHtsNoufuListTreePageBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ParentForm is Nothing when the page is not hosted in a form. The cast assumes the parent
        ' is frmHtsNoufuListTreeInputBase and would throw outside the Try block otherwise.
        If ParentForm IsNot Nothing Then
            Initialize(CType(ParentForm, frmHtsNoufuListTreeInputBase).UserContext, CType(ParentForm, frmHtsNoufuListTreeInputBase).HtsNoufuListInputData)
        End If
    End Sub

    ''' <summary>フォーム初期化処理</summary>
    ''' <param name="userContext">ユーザーコンテクストデータ</param>
    ''' <param name="resData">結果データ</param>
    Public Overridable Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)
        ' A failure here, for example resData not being an HtsNoufuListInputResultData, shows one
        ' generic message and leaves the fields assigned before the failing step.
        Try
            '検索データ
            HtsNoufuListInputData = CType(resData, HtsNoufuListInputResultData)

            'ユーザーコンテキスト
            Me.UserContext = userContext

            ' The lookup is repeated here on every Initialize, so a page moved to another parent
            ' form picks up that form's function control.
            UclBaseFunction = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 次のページへ移動ボタン押下時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            '入力画面クラス
            Dim myForm As frmHtsNoufuListTreeInputBase = CType(ParentForm, frmHtsNoufuListTreeInputBase)

            ' IsLastPage comes from the base page. On the last page the whole input form closes
            ' instead of advancing.
            If IsLastPage = True Then
                myForm.Close()
            Else
                myForm.MoveNextPage()
            End If

            Return

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>ページオブジェクトを閉じる</summary>
    Public Function PageClose() As Boolean
        Const METHOD_NAME As String = "PageClose"

        Try
            ' The base class's pre-select result is passed through unchanged. If it throws, the
            ' message is shown and the function returns the default value False.
            Return PageBeforeSelect()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>前のページへの移動前処理</summary>
    ''' <returns>遷移可不可（True:遷移不可、False:遷移可）</returns>
    Protected Overrides Function PageCheck() As Boolean
        Const METHOD_NAME As String = "PageCheck"

        ' The return value is inverted relative to validity: True blocks the move and False allows
        ' it. Focus is moved to the confirm button only when validation passes.
        If Validate() = False Then
            Return True
        End If

        btnAffirmation.Focus()

        Return False
    End Function
#End Region
End Class

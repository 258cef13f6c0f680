' Hosts the pages of an input screen as a tree-input form and keeps the input data that each page
' reads when it loads. It also routes function keys to page actions. F10 moves focus to the
' current page's confirm button, F12 and Close end the form, SF12 closes every form through
' FormController, and MoveNext advances to the next page. ExclusionRegist and ExclusionRelease
' share the exParam field: registering fills it with a new GUID, the user and the client's year
' range, and releasing checks and releases with those same values, so registration has to run
' first.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

''' <remarks>
''' 説　明：TreeInputFormのベースクラス
''' </remarks>
<Framework.Library.Attribute.ClassVersion("1.4.0")> _
Public Class frmHtsShinkokushoYoteiInputTreeInputBase
    Inherits TreeInputBase2

#Region "メンバ変数"

    Protected IsAllCloseFlag As Boolean = False

    ''' <summary>
    ''' Filled by ExclusionRegist and reused unchanged by ExclusionRelease, so both calls address
    ''' the same exclusion entry, identified by its GUID.
    ''' </summary>
    Protected exParam As Framework.Data.ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' Becomes True only when registration reports CheckResult False, just before the form closes,
    ''' so derived forms can tell that close apart from a normal one.
    ''' </summary>
    Protected IsExclusionError As Boolean = False

#End Region

    Public Sub New()
        MyBase.New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

#Region "フォーム初期化"

    ''' <summary>
    ''' Each page's Load reads this through the parent form and passes it to the page's Initialize,
    ''' so it must be set before the pages load.
    ''' </summary>
    Private m_HtsShinkokushoYoteiInputResultData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoYoteiInputResultData
    ''' <summary>
    ''' 参照または設定を行う、予定申告書入力ベースデータ
    ''' </summary>
    ''' <value>参照または設定を行う、予定申告書入力ベースデータ</value>
    ''' <remarks></remarks>
    Friend Property HtsShinkokushoYoteiInputData() As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoYoteiInputResultData
        Set(ByVal Value As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoYoteiInputResultData)
            m_HtsShinkokushoYoteiInputResultData = Value
        End Set
        Get
            Return m_HtsShinkokushoYoteiInputResultData
        End Get
    End Property

    ''' <summary>
    ''' パネル上のページ一覧を取得します
    ''' </summary>
    ''' <remarks></remarks> 
    Protected ReadOnly Property Pages() As ArrayList
        Get
            ' Builds a new list on each access, so changing the list does not change the panel's
            ' controls; only direct children of pnlBaseApp are searched.
            Dim pageArray As New ArrayList()
            'ページをサーチし、リスト作成
            Dim ctrl As Control
            For Each ctrl In Me.pnlBaseApp.Controls
                If TypeOf ctrl Is frmHtsShinkokushoYoteiInputTreeInputBase Then
                    pageArray.Add(ctrl)
                End If
            Next
            Return pageArray
        End Get
    End Property

#End Region

#Region "ベース画面：フォーム単位"

    ''' <summary>
    ''' フォームで定義する処理を記述してください
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsTreeInputBase_F10KeyDown() Handles Me.F10KeyDown

        ' CurrentPage is cast directly to the page base type, so a current page of any other type
        ' raises InvalidCastException, which is wrapped and rethrown.
        Try
            '登録ボタンにフォーカスセット
            DirectCast(CurrentPage, frmHtsShinkokushoYoteiInputTreePageBase).AffermButton.Focus()

        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("予定申告書入力ベース画面がF10KeyDownされるときの処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームで定義する処理を記述してください
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsTreeInputBase_F12KeyDown() Handles Me.F12KeyDown

        Try
            '処理中断の確認
            Me.CloseMe()
        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("予定申告書入力ベース画面がF12KeyDownされるときの処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームで定義する処理を記述してください
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Close()

        ' MyBase.CloseMe calls the base implementation directly, so if a derived form overrides
        ' CloseMe that override is skipped here, unlike F12, which goes through Me.CloseMe.
        Try
            '処理中断の確認をせずに、画面を終了する場合に使用してください。
            MyBase.CloseMe()
        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("予定申告書入力ベース画面がCloseされるときの処理でエラーが発生しました。", ex)
        End Try


    End Sub

    ''' <summary>
    ''' フォームで定義する処理を記述してください
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MoveNext()
        Try
            '次のページへ
            MyBase.MoveNext()
        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("予定申告書入力ベース画面がMoveNextされるときの処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームで定義する処理を記述してください
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsTreeInputBase_SF12KeyDown() Handles Me.SF12KeyDown

        'すべてのフォームを閉じる
        FormController.Instance.AllClose()

    End Sub

    ''' <summary>
    ''' 排他登録を行う
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRegist()

        Dim exController As New Framework.UI.ExclusionController
        Dim messageInfo As New Framework.Data.MessageInfoData
        Dim logicFwkMessageInfoGW As New FwkMessageInfoLogicGW

        'パラメータのセット
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        ' The remaining values come from UserContext and the fixed function ID "HtsF", and
        ' ExclusionRelease later sends all of them back unchanged.
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"

        Dim exResult As Framework.Data.ExclusionResultData
        ' Registration is made at department level; controller failures are wrapped in
        ' Pap05Exception, while a refused registration comes back as CheckResult False and is
        ' handled below.
        Try
            '排他登録を行う
            exResult = exController.ExclusionRegister(UserContext, exParam, Framework.Data.ExclusionResultData.ExclusionLevel.DepartMent, False)
        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        ' When registration is refused, the message is looked up by key and shown, and
        ' IsExclusionError is set before CloseMe so that anything running during the close already
        ' sees True.
        If exResult.CheckResult = False Then
            'エラーメッセージの取得
            messageInfo = logicFwkMessageInfoGW.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            'エラーメッセージの表示
            UIUtil.ShowErrorMessage(messageInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsExclusionError = True
            Me.CloseMe()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' 排他解除を行う
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRelease()

        Dim exController As New Framework.UI.ExclusionController
        Dim exChkResult As Framework.Data.ExclusionResultData
        Dim exRelease As Boolean

        '排他チェックの実行
        exChkResult = exController.ExclusionCheck(UserContext, exParam, Framework.Data.ExclusionResultData.ExclusionLevel.None, False)

        '排他チェックに自分が載っている場合、排他を解除する
        If exChkResult.CheckResult = False Then
            ' Release runs only when the check at level None returns CheckResult False, which the
            ' comment above reads as this user's own entry still being registered.
            exRelease = exController.ExclusionRelease(UserContext, exParam, True)
        End If

    End Sub

#End Region

End Class

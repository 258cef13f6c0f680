' Provides the shared host form for the HTS basic tree input screens. It holds the basic info and
' declaration input data that its pages read, and lists the pages it hosts. It routes F10, F12,
' close and next requests to the base form's own navigation, showing any failure as an error
' message instead of raising it. It registers and releases the exclusion lock for the current
' client. ExclusionRegist fills exParam from the user context and ExclusionRelease reuses that
' same exParam, so registration must run first or the caller must set exParam itself.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

<ClassVersion("1.0.0")> _
Public Class frmHtsBasicTreeInputBase

    Protected IsAllCloseFlag As Boolean = False
    '排他制御用
    Protected exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set to True when ExclusionRegist is refused the lock, just before the form closes itself;
    ''' later code can read it to tell this close apart.
    ''' </summary>
    Protected IsExclusionError As Boolean = False

#Region "プロパティ"

    ''' <summary>
    ''' Each page's Load handler reads this value and passes it into the page's Initialize.
    ''' </summary>
    Friend Property HtsBasicInfoData As Data2025.HtsBasicInfoResultData

    Friend Property HtsShinkokushoInputData As Data2025.HtsShinkokushoInputData

#End Region

#Region "Event定義"
#End Region

#Region "検索結果処理"

    ''' <summary>
    ''' Rebuilt on every read. Only direct children of pnlBaseApp that implement frmHtsPageInterface
    ''' are included, in control collection order. Nested controls are not searched.
    ''' </summary>
    Protected ReadOnly Property Pages As ArrayList
        Get
            Dim al As New ArrayList

            For Each ctl As Control In pnlBaseApp.Controls
                If TypeOf ctl Is frmHtsPageInterface Then
                    al.Add(ctl)
                End If
            Next

            Return al
        End Get
    End Property

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "バックキー"
    Private Sub frmHtsBasicTreeInputBase_F10KeyDown() Handles Me.F10KeyDown

        Try
            ' The current page must derive from frmHtsBasicTreePageBase; otherwise the cast throws
            ' and the catch shows the error message instead of moving focus.
            Dim page As frmHtsBasicTreePageBase = CType(Me.CurrentPage, frmHtsBasicTreePageBase)
            page.AffermButton.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "閉じるボタン"
    ''' <summary>
    ''' Both F12 and the last page's affirmation button end up here, and any exception from CloseMe
    ''' is shown as an error message rather than passed to the caller.
    ''' </summary>
    Public Sub Close()
        Try
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "進むボタン"
    Public Sub MoveNext()
        Try
            MyBase.MoveNext()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "F12キー"
    Private Sub frmHtsBasicTreeInputBase_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Me.Close resolves to the Close wrapper above, so F12 takes the same path as the
            ' affirmation button on the last page.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "排他登録"
    ''' <summary>
    ''' 排他登録
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRegist()

        Dim controller As New ExclusionController()
        Dim info As New MessageInfoData()
        Dim messageGW As New FwkMessageInfoLogicGW()
        ' Each registration gives exParam a fresh GUID, and the remaining parameters are copied
        ' from the current user context and client years.
        exParam.ExclusionGuid = Guid.NewGuid().ToString()
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"
        Dim rst As ExclusionResultData
        Try
            ' Requests the lock at Home level. Any exception is rethrown as Pap05Exception with
            ' the original as its inner exception, so callers must handle it.
            rst = controller.ExclusionRegister(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.Home, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        ' A False CheckResult means the lock was not granted. The message text is fetched by the
        ' key Exclusion_Err_Komonsaki and shown, then the flag is set and the form closes itself.
        If Not rst.CheckResult Then
            info = messageGW.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(info.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            IsExclusionError = True
            Me.Close()
        End If
    End Sub
#End Region

#Region "排他解除"
    ''' <summary>
    ''' 排他解除
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRelease()
        'Win掛金一覧.Closeで排他解除しない様にModule毎に各自でexParamにセットしてコールすること
        Dim controller As New ExclusionController()
        Dim release As Boolean
        ' The release is attempted only when the check at level None returns a False CheckResult;
        ' a True result leaves the lock untouched.
        Dim rst As ExclusionResultData = controller.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
        If Not rst.CheckResult Then
            release = controller.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub
#End Region

End Class

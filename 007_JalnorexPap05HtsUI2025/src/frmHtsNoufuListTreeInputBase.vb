' Base form for tree-style input screens of the payment list. It holds the input result data,
' lists the tab pages and routes F10, F12 and Shift+F12. It also wraps page navigation and closing
' so that errors become a generic message without exception detail. ExclusionRegist fills exParam
' from the user context and registers a medium-level lock, and if that fails it sets
' IsExclusionError and closes the form. ExclusionRelease uses the same exParam, so it has to run
' on the same instance after ExclusionRegist for the lock identifiers to match.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' 納付算出一覧表 中間処理対象中クラス.
''' </summary>
''' <remarks></remarks>
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class frmHtsNoufuListTreeInputBase
    Inherits Framework.UI.TreeInputBase2 'フォーム作成後、基底フォームを変更する。
    Protected IsAllCloseFlag As Boolean = False '全終了フラグ
    ''' <summary>
    ''' Shared by ExclusionRegist, which fills it and generates its GUID, and ExclusionRelease,
    ''' which reuses it unchanged.
    ''' </summary>
    Protected exParam As Data.ExclusionResultData.ExclusionParameters   '排他情報
    ''' <summary>
    ''' Set to True only when registration is refused or fails, before the form closes.
    ''' </summary>
    Protected IsExclusionError As Boolean = False   '排他エラーフラグ
    Private m_HtsNoufuListInputData As HtsNoufuListInputResultData

#Region "初期処理"

#End Region

#Region "自動生成コード(プロパティ)"

    Friend Property HtsNoufuListInputData() As HtsNoufuListInputResultData
        Get
            Return Me.m_HtsNoufuListInputData
        End Get
        Set(ByVal value As HtsNoufuListInputResultData)
            Me.m_HtsNoufuListInputData = value
        End Set
    End Property

#End Region

#Region "Publicメソッド"

    ''' <summary>
    ''' 複数画面をタブ画面として表示している場合に利用できるプロパティです。
    ''' 個別画面に属するタブ画面を順に返します。
    ''' </summary>
    ''' <value>frmHtsPageInterface型のタブ画面をObjectとしてArrayListで取得できます。</value>
    ''' <returns>frmHtsPageInterface型のタブ画面をObjectとしてArrayListで返ります。</returns>
    ''' <remarks></remarks>
    Protected ReadOnly Property Pages() As ArrayList
        Get
            ' A new list is built on each access, so adding to or removing from it does not change
            ' the panel.
            Dim pageList As New ArrayList()
            ' Only direct children of pnlBaseApp are checked, in the panel's control order, and
            ' nested controls are not searched.
            For Each page As Control In pnlBaseApp.Controls
                If TypeOf page Is frmHtsPageInterface Then
                    pageList.Add(page)
                End If
            Next
            Return pageList
        End Get
    End Property

#End Region

#Region "ファンクションキーdownイベントハンドラ"

    Private Sub frmHtsNoufuListTreeInputBase_F10KeyDown() Handles Me.F10KeyDown
        Try
            ' A missing button is skipped. A control with that name that is not a JalnorexButton
            ' makes DirectCast throw, and the Catch below handles that.
            Dim btnAffirmation As Framework.UI.JalnorexButton = DirectCast(UIUtil.FindControl(Me.CurrentPage, "btnAffirmation"), Framework.UI.JalnorexButton)
            If btnAffirmation IsNot Nothing Then btnAffirmation.Focus()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmHtsNoufuListTreeInputBase_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション関数"

    ''' <summary>
    ''' 画面を閉じる関数
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Close()
        Try
            ' Errors from CloseMe are turned into a message, so callers of Close never see an
            ' exception.
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 次のページへと移動する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MoveNextPage()
        Try
            ' Any failure in moving to the next page shows a generic message and leaves the
            ' current page shown.
            MyBase.MoveNext()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub frmHtsNoufuListTreeInputBase_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form managed by FormController, not only this one.
            Call FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "排他処理メソッド"

    ''' <summary>
    ''' 排他登録処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRegist()
        Dim ExclusionController As New ExclusionController
        Dim msg As New MessageInfoData
        Dim msgGW As New FwkMessageInfoLogicGW
        Dim rtn As Data.ExclusionResultData

        'パラメータ初期化
        Me.exParam.ExclusionGuid = Guid.NewGuid.ToString()
        Me.exParam.JimushoID = Me.UserContext.JimushoID
        Me.exParam.UserID = Me.UserContext.User.UserID
        Me.exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
        ' Two year ranges are stored: the client's basic fiscal years here and the system fiscal
        ' years on the next two lines.
        Me.exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
        Me.exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
        Me.exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        Me.exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
        Me.exParam.SubSystemID = Me.UserContext.SubSystemID
        Me.exParam.DetailesFuncID = "HtsF"

        '排他チェック処理
        Try
            ' If the call throws, Exit Sub below makes sure rtn is never read while it is still
            ' Nothing.
            rtn = ExclusionController.ExclusionRegister(Me.UserContext, Me.exParam, Data.ExclusionResultData.ExclusionLevel.Medium, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
            Me.IsExclusionError = True
            Me.CloseMe()
            Exit Sub
        End Try

        ' CheckResult False means the lock was refused, so the user gets the message looked up by
        ' key and the form closes.
        If Not rtn.CheckResult Then
            '排他エラーの場合はメッセージを表示して画面を閉じる
            msg = msgGW.GetMessageInfo(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msg.MessageContents, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
            Me.IsExclusionError = True
            Me.CloseMe()
            Exit Sub
        End If

    End Sub

    Protected Sub ExclusionRelease()
        Dim exClear As New ExclusionController
        Dim rtn As Data.ExclusionResultData

        ' Checks the lock at level None, using the same parameters that ExclusionRegist filled.
        rtn = exClear.ExclusionCheck(Me.UserContext, Me.exParam, Data.ExclusionResultData.ExclusionLevel.None, False)

        '排他確認処理にてFCDATAの該当レコードがなかった場合はリターン
        If rtn.CheckResult = False Then
            Dim result As Boolean
            result = exClear.ExclusionRelease(Me.UserContext, Me.exParam, True)
        Else
            Exit Sub
        End If


    End Sub

#End Region
End Class

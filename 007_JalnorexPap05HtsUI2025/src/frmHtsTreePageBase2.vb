' Provides a base page for tree-style input screens hosted inside a frmHtsTreeInputBase2 parent
' form. On load it takes the user context and the passed-in output data from that parent and hands
' them to Initialize, which subclasses can override. The confirm button either closes the parent
' on the last page or asks the parent to move to the next page. PageClose marks a close request
' before running the base PageBeforeSelect check.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Global.Jalnorex.Pap05.Hts.UI2025
<ClassVersionAttribute("1.7.0")> _
Public Class frmHtsTreePageBase2
    Inherits TreePageBase2

#Region "フィールド"

    Protected HtsNofushoOutputData As HtsNofushoOutputResultData                '入力から受渡されたデータ
    Protected UserContext As UserContextData                                    'ユーザーコンテキスト
    Private mUclBaseFunction As JalnorexFunctionControl                            '機能用ボタングループユーザコントロール

    Protected PageCloseCheck As Boolean                                         'ダイアログクローズチェック

#End Region

#Region "コンストラクタ"

#End Region


#Region "プロパティ"

    '機能用ボタングループユーザコントロール
    Protected Property UclBaseFunction() As JalnorexFunctionControl
        Get
            ' The control is looked up lazily by name on the parent form; if the lookup yields
            ' Nothing, the next access searches again.
            If mUclBaseFunction Is Nothing Then
                mUclBaseFunction = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            End If
            Return mUclBaseFunction
        End Get
        Set(value As JalnorexFunctionControl)
            mUclBaseFunction = value
        End Set
    End Property

    '確定ボタン
    Public Shadows ReadOnly Property AffermButton() As JalnorexButton
        Get
            Return Me.btnAffirmation
        End Get
    End Property

#End Region

#Region "ページ状態遷移"
#End Region

#Region "揮発項目"

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    Private Sub frmHtsTreePageBase2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '【validation対応】初期化メソッドへ移動しました
        If (ParentForm IsNot Nothing) Then

            ' Load has no Try, so a parent form of another type raises InvalidCastException here
            ' instead of showing the message from Initialize.
            Me.Initialize(DirectCast(DirectCast(ParentForm, frmHtsTreeInputBase2), FormBase).UserContext, DirectCast(ParentForm, frmHtsTreeInputBase2).HtsNofushoOutputData)

        End If

    End Sub


#End Region

#Region "下位クラスで編集可能な画面項目制御"

#End Region

#Region "初期化"

    Public Overridable Sub Initialize(ByVal Context As UserContextData, ByVal resData As ResultData)

        Try
            ' The assignments run in order, so if this cast fails the context and the button group
            ' keep their earlier values and only the error message appears.
            HtsNofushoOutputData = DirectCast(resData, HtsNofushoOutputResultData)
            UserContext = Context
            UclBaseFunction = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "指定なし"

    ''' <summary>
    ''' 確定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            Dim handler As frmHtsTreeInputBase2 = DirectCast(ParentForm, frmHtsTreeInputBase2)
            If Me.IsLastPage Then
                handler.Close()
            Else
                handler.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Public Function PageClose() As Boolean

        ' The flag is set before the check runs and is not reset anywhere in this class.
        PageCloseCheck = True

        Return PageBeforeSelect()

    End Function

    Protected Overrides Function PageCheck() As Boolean

        ' A True result from Validate moves focus to the confirm button and makes PageCheck return
        ' False; otherwise the page passes.
        If Validate() Then

            Me.btnAffirmation.Focus()
            Return False

        End If
        Return True
    End Function

#End Region

#Region "破棄"


#End Region

End Class
End Namespace

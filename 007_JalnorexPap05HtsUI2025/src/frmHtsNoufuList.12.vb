''' <summary>
''' 納付税額一覧表Listクラスの動的な部分を記述する
''' </summary>
''' <remarks>　Form　</remarks>
''' <history>
''' <para>2009/08/11　新規作成</para>
''' </history>    
Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

#Region " メソッド "

#Region " フォーム処理 "

    ''' <summary>
    ''' ファンクションの機能を設定
    ''' </summary>
    ''' <remarks>　frm起動時の処理　</remarks>
    ''' <history>
    ''' <para>2009/08/11　新規作成</para>
    ''' </history>
    Private Sub EnabledFunction()
        ' Sets the same F5 label the designer gives the input form and enables the key.
        ' DisabledFunction clears it again.
        Me.UclBaseFunction.F5KeyText = "上書切替"
        Me.UclBaseFunction.F5Enabled = True
    End Sub

    ''' <summary>
    ''' ファンクションの機能を無効に設定
    ''' </summary>
    ''' <remarks>　frm起動時の処理　</remarks>
    ''' <history>
    ''' <para>2009/08/11　新規作成</para>
    ''' </history>
    Private Sub DisabledFunction()
        ' Clears the label as well as disabling the key, so no text is left on a dead key.
        Me.UclBaseFunction.F5KeyText = ""
        Me.UclBaseFunction.F5Enabled = False
    End Sub

    ''' <summary>
    ''' ファンクションの機能を有効に設定
    ''' </summary>
    ''' <remarks>　frm起動時の処理　</remarks>
    ''' <history>
    ''' <para>2014/11/27　新規作成</para>
    ''' </history>
    Private Sub SetEnabledShohizeiInyoFunction(ByVal isEnabled As Boolean)
        If isEnabled Then
            ' Environment.NewLine splits the F8 label over two lines on the key.
            Me.UclBaseFunction.F8KeyText = "消費税" & Environment.NewLine & "引　用"
            Me.UclBaseFunction.F8Enabled = True
        Else
            ' Turning the feature off clears the label, so the key shows no caption.
            Me.UclBaseFunction.F8KeyText = String.Empty
            Me.UclBaseFunction.F8Enabled = False
        End If
    End Sub

#End Region '　フォーム処理　'

    ''' <summary>
    ''' "xxxボタンを押してください。"のような、YesNoのいずれかを選択する必要があるダイアログを表示する。
    ''' </summary>
    ''' <param name="context">ユーザーコンテキスト情報</param>
    ''' <param name="messageID">より細分化されたダイアログを表示する場合、切り替えに使用したIDを指定する</param>
    ''' <returns>ユーザーが押したボタンをDialogResultで返す</returns>
    ''' <remarks> </remarks>
    ''' <history>
    ''' <para>2014/09/29　新規作成</para>
    ''' </history>
    Private Function ShowYesNoInformationMessage(ByVal context As Framework.Data.UserContextData, ByVal messageID As String) As DialogResult
        Dim messageInfo As Framework.Data.MessageInfoData = New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW().GetMessageInfo(Me.UserContext, messageID, "", "", "", "", "", "")
        ' With MessageBoxButtons.YesNo the caller only ever gets Yes or No back.
        Return Framework.UI.UIUtil.ShowInfomationMessage(messageInfo.MessageContents, MessageBoxButtons.YesNo, MessageBoxIcon.Information, False)
    End Function

#End Region '　メソッド　' 


End Class

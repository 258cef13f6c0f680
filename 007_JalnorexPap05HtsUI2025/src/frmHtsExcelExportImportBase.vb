' Base form for the Hts Excel export/import screens: it sets up the fixed guide label, optionally
' registers a lock when the form loads, and releases that lock when the form closes. Function keys
' F2, F3, F9, F10, F12 and Shift+F12 from the uclBaseFunction control are re-raised as this form's
' own events so derived forms can handle them, and Shift+F12 is also handled here to close all
' forms. Lock state is kept in m_exParam and m_IsExclusionError: ExclusionRegist fills both during
' Load, and MyFormClosing reads them to decide whether ExclusionRelease runs. Derived forms turn
' on the lock by setting IsNeedExclusionRegist before Load.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Public Class frmHtsExcelExportImportBase
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

#Region "   定数 / 変数定義 "

    ''' <summary>
    ''' 排他用ユースケースの値
    ''' </summary>
    ''' <remarks></remarks>
    Private m_exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' 排他処理の成否フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsExclusionError As Boolean = False

#End Region


#Region "   プロパティ "

    ''' <summary>
    ''' デザインモードか否かを返します。
    ''' </summary>
    ''' <value>True:デザインモード時 False:それ以外</value>
    ''' <remarks></remarks>
    Protected Shadows ReadOnly Property DesignMode() As Boolean
        Get
            ' Control.DesignMode is only True for a control sited directly on the designer
            ' surface. A control nested inside a designed parent reports False, so the loop also
            ' asks each parent's Site.
            Dim ret As Boolean = MyBase.DesignMode
            Dim parentControl As Control = Me.Parent
            ' The walk stops at the first ancestor whose site is in design mode, or at the top of
            ' the parent chain. For example, if the grandparent is sited in the designer, the
            ' second pass sets ret to True and the loop exits.
            Do While (Not ret) AndAlso (Not parentControl Is Nothing)
                Dim parentSite As System.ComponentModel.ISite = parentControl.Site
                If Not parentSite Is Nothing Then
                    ret = ret Or parentSite.DesignMode
                End If
                parentControl = parentControl.Parent
            Loop
            Return ret
        End Get
    End Property

    ''' <summary>
    ''' Both ExclusionRegist and ExclusionRelease return at once when this is False, so with the
    ''' default value the form never contacts the exclusion controller.
    ''' </summary>
    <Category("Jalnorex"), Description("画面を表示する際に排他を取得するか否かを設定または取得します。" + vbCrLf + _
  "排他を取得する場合は True を設定してください。(規定値: False(取得しない))")> _
    Public Property IsNeedExclusionRegist() As Boolean = False

#End Region

#Region "   イベントハンドラ "

    ''' <summary>
    ''' [EVENT] Load
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Designer hosting skips the lock and the guide lookup, because both need a live
            ' UserContext and service calls.
            If DesignMode Then
                Return
            End If

            '' 排他制御に失敗した場合は、画面を閉じる
            If Not ExclusionRegist() Then
                ' ExclusionRegist returns False only after it has already shown the lock-failure
                ' message. Execution then continues, so SetFixGuide still runs on this path after
                ' CloseMe.
                CloseMe()
            End If

            '' 固定ガイドの設定
            SetFixGuide()

        Catch ex As Exception
            ' Exceptions from ExclusionRegist reach this handler wrapped as Pap05Exception,
            ' together with any failure in SetFixGuide; both are shown to the user and the form is
            ' closed.
            ShowExceptionMessage("Load 時に例外が発生しました。", ex)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' FormClosing
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try
            '排他が取れていない場合は排他解除処理をスルー
            If Not m_IsExclusionError Then
                ' m_IsExclusionError is set only when the register call threw or returned a failed
                ' result, so release is attempted only after a registration that did not fail.
                ' Inside ExclusionRelease, a check call runs first, and the release call is made
                ' only when that check's CheckResult is False.
                ExclusionRelease()
            End If
        Catch ex As Exception
            ShowExceptionMessage("FormClosing 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' [CALLBACK] SF12 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub MySF12KeyDown() Handles Me.SF12KeyDown

        Try
            ' Shift+F12 from uclBaseFunction is re-raised as SF12KeyDown, and this handler listens
            ' to that event, so the key closes every form managed by FormController. Derived
            ' handlers of SF12KeyDown run on top of this.
            FormController.Instance.AllClose()

        Catch ex As Exception
            ShowExceptionMessage("SF12KeyDown 押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' [EVENT] F2 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Event F2KeyDown()

    ''' <summary>
    ''' [EVENT] F3 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Event F3KeyDown()

    ''' <summary>
    ''' [EVENT] F9 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Event F9KeyDown()

    ''' <summary>
    ''' [EVENT] F10 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Event F10KeyDown()

    ''' <summary>
    ''' [EVENT] F12 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Event F12KeyDown()

    ''' <summary>
    ''' [EVENT] SF12 キーイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Event SF12KeyDown()


#Region "UCFunctionキーイベントハンドラ"
    ''' <summary>
    ''' Each relay turns a key press on the shared function-key control into an event of this form,
    ''' so derived forms can write Handles Me.F2KeyDown without touching uclBaseFunction.
    ''' </summary>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        RaiseEvent F2KeyDown()
    End Sub

    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        RaiseEvent F3KeyDown()
    End Sub

    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        RaiseEvent F9KeyDown()
    End Sub

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        RaiseEvent F10KeyDown()
    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        RaiseEvent F12KeyDown()
    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        RaiseEvent SF12KeyDown()
    End Sub

#End Region

#End Region

#Region "   メソッド "

    ''' <summary>
    ''' 指定されたキー名の有効化
    ''' </summary>
    ''' <param name="keyText">有効にするキー名</param>
    ''' <remarks></remarks>
    Protected Friend Sub SetF2KeyEnabled(ByVal keyText As String)
        ' Enabling also sets the label shown on the key. An empty keyText still enables the key.
        uclBaseFunction.F2Enabled = True
        uclBaseFunction.F2KeyText = keyText
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化
    ''' </summary>
    ''' <param name="keyText">有効にするキー名</param>
    ''' <remarks></remarks>
    Protected Friend Sub SetF3KeyEnabled(ByVal keyText As String)
        uclBaseFunction.F3Enabled = True
        uclBaseFunction.F3KeyText = keyText
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化
    ''' </summary>
    ''' <param name="keyText">有効にするキー名</param>
    ''' <remarks></remarks>
    Protected Friend Sub SetF9KeyEnabled(ByVal keyText As String)
        uclBaseFunction.F9Enabled = True
        uclBaseFunction.F9KeyText = keyText
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化
    ''' </summary>
    ''' <param name="keyText">有効にするキー名</param>
    ''' <remarks></remarks>
    Protected Friend Sub SetF10KeyEnabled(ByVal keyText As String)
        uclBaseFunction.F10Enabled = True
        uclBaseFunction.F10KeyText = keyText
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化解除
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Sub SetF2KeyDisabled()
        ' Disabling clears the key's label as well as disabling it, so a later SetF2KeyEnabled
        ' call must supply the text again.
        uclBaseFunction.F2KeyText = String.Empty
        uclBaseFunction.F2Enabled = False
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化解除
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Sub SetF3KeyDisabled()
        uclBaseFunction.F3KeyText = String.Empty
        uclBaseFunction.F3Enabled = False
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化解除
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Sub SetF9KeyDisabled()
        uclBaseFunction.F9KeyText = String.Empty
        uclBaseFunction.F9Enabled = False
    End Sub

    ''' <summary>
    ''' 指定されたキー名の有効化解除
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Sub SetF10KeyDisabled()
        uclBaseFunction.F10KeyText = String.Empty
        uclBaseFunction.F10Enabled = False
    End Sub


    ''' <summary>
    ''' 例外メッセージの表示	
    ''' </summary>
    ''' <param name="message">例外メッセージ</param>
    ''' <param name="ex">例外クラス</param>
    ''' <remarks></remarks>
    Protected Sub ShowExceptionMessage( _
      ByVal message As String, _
      ByVal ex As Exception _
    )
        ' HtsCommon.GetErrorMessage combines the caller's context text with the exception, so one
        ' error box shows both.
        UIUtil.ShowErrorMessage( _
            HtsCommon.GetErrorMessage(message, ex), _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Error, _
            False _
        )
    End Sub

    ''' <summary>
    ''' 固定ガイドの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFixGuide()

        '' ユーザーコンテキストが存在しない場合はスルー
        If (UserContext Is Nothing) Then
            ' With no UserContext there is nothing to pass to the guide service, so the label
            ' keeps its designer text.
            Return
        End If

        '' フォームのプロパティにユースケースが存在しない場合はスルー
        If [String].IsNullOrEmpty(Me.Name) Then
            ' The form's Name is the key for both the guide fetch and the guide lookup, so an
            ' empty name skips the lookup entirely.
            Return
        End If

        ' The font family and size come from HtsCommon, so every form's guide label uses the same
        ' settings.
        lblKoteiGuide.Font = New System.Drawing.Font( _
            HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize() _
            ) '個別指定用に追記

        '  ロジックオブジェクトの生成
        Dim hfg As New HtsFixGuideLogicGW()

        ' 固定ガイドデータの取得
        Dim hfgData As HtsFixGuideData = _
                   hfg.GetGuideData(UserContext, Me.Name)

        ' 固定ガイド情報の設定
        lblKoteiGuide.Text = hfgData.GetGuideinfo(Me.Name)

    End Sub

    ''' <summary>
    ''' 排他処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ExclusionRegist() As Boolean

        ' 排他制御可否の指定がない場合は、排他処理は行わないため、復帰
        If Me.IsNeedExclusionRegist = False Then Return True


        ' 更新時に使用する排他のキーを採番します
        m_exParam.ExclusionGuid = Guid.NewGuid.ToString

        ' 利用中の自治体IDを設定
        m_exParam.JimushoID = UserContext.JimushoID

        ' 利用中のユーザIDを設定
        m_exParam.UserID = UserContext.User.UserID

        ' 利用中の組織コードを設定
        m_exParam.NaibuID = UserContext.Komonsaki.NaibuID

        ' 利用中の基本事業年度を設定
        m_exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        ' The basic business-year range is sent as a From/To pair, separate from the system year
        ' range set below.
        m_exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo

        ' 利用中のシステム事業年度を設定
        m_exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        ' The system years come from FromJigyoNendo/ToJigyoNendo, while the basic years above come
        ' from the Basic-prefixed fields of the same Komonsaki.
        m_exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo

        ' 利用中のサブシステムIDを設定
        m_exParam.SubSystemID = UserContext.SubSystemID

        ' 利用中のユースケースを設定
        m_exParam.DetailesFuncID = "HtsF"

        ' 排他ロジックGWを実行
        Dim _exclusionResultData As ExclusionResultData = Nothing

        ' Only the register call is guarded here. The failed-result branch below runs outside this
        ' Try and is reported through the return value instead.
        Try
            ' The request uses level UC, and the key is the new GUID plus the user context values
            ' set above. Every form derived from this base sends the same DetailesFuncID value.
            _exclusionResultData = _
                New ExclusionController().ExclusionRegister( _
                    UserContext, _
                    m_exParam, _
                    ExclusionResultData.ExclusionLevel.UC, _
                    False)

        Catch ex As Exception
            ' The flag is set before rethrowing so that MyFormClosing skips ExclusionRelease when
            ' MyLoad closes the form.
            m_IsExclusionError = True
            ' The original exception is kept as the inner exception of the Pap05Exception.
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        '排他に失敗していれば
        If Not _exclusionResultData.CheckResult Then
            ' The lock was refused. The text shown is looked up by the message key
            ' Exclusion_Err_Komonsaki, with six empty substitution arguments.
            Dim exObj As MessageInfoData
            ' Marking the error here also stops the later FormClosing from releasing.
            m_IsExclusionError = True
            ' Message text comes from the message service through FwkMessageInfoLogicGW, not from
            ' a constant in this file.
            exObj = (New FwkMessageInfoLogicGW) _
                .GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", _
                                              "", "", "", "", "", "")
            '失敗した場合はメッセージを表示し画面を閉じる
            UIUtil.ShowErrorMessage(exObj.MessageContents, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)

            ' MyLoad treats False as the signal to close the form. The message has already been
            ' shown, so the caller shows nothing more.
            Return False
        End If

        ' True is returned both when the lock was registered and when IsNeedExclusionRegist is
        ' False.
        Return True

    End Function

    ''' <summary>
    ''' 排他解除処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExclusionRelease()

        ' 排他制御可否の指定がない場合は、排他処理は行わないため、復帰
        If Me.IsNeedExclusionRegist = False Then Exit Sub

        ' 既に排他が取れているか確認
        Dim _exclusionResultData As ExclusionResultData =
                    New ExclusionController().ExclusionCheck( _
                        UserContext, m_exParam,
                        ExclusionResultData.ExclusionLevel.[Nothing], False)

        ' 既に排他に成功している場合
        If Not _exclusionResultData.CheckResult Then

            ' 排他の解除
            Dim result As Boolean =
                New ExclusionController().ExclusionRelease( _
                            UserContext, m_exParam, True)
        End If

    End Sub


#End Region

End Class

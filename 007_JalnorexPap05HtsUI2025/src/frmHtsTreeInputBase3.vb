' Hosts tree input pages and routes the function keys to them: F10 finds a non-public
' SetActiveAffirmationButton method on the current page by reflection and calls it, F12 closes
' this form, and Shift+F12 closes every form through FormController. Each key handler catches its
' own exceptions and shows them as an error dialog, so a failing page method never escapes the key
' event. The remaining helpers let pages turn function keys on or off, set their labels and read
' their state. They all work on uclBaseFunction, so any change is seen by every later call that
' reads that control. MoveNextPage and CloseForm give callers in the same assembly access to the
' inherited page move and the form close.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute


Public Class frmHtsTreeInputBase3

#Region " インスタンス部品の宣言 "

    ''' <summary>
    ''' Starts as Nothing and is only filled when something assigns it, so any code that reads it
    ''' must handle the unset case.
    ''' </summary>
    Friend Property InputData As HtsWordProcessorInputResultData = Nothing

#End Region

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

#Region " メソッド "
     

#Region "    F10キー押下"

    ''' --------------------------------------------------
    ''' <summary>
    ''' F10キー押下
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------
    Protected Sub MyF10KeyDown() Handles MyBase.F10KeyDown
        ' Also catches the InvalidOperationException that CallSetActiveAffirmButton throws when
        ' the page lacks the method. A NullReferenceException from an unset CurrentPage is caught
        ' here too.
        Try
            CallSetActiveAffirmButton()
        Catch ex As Exception
            Dim msg As String = "F10KeyDown 押下時に例外が発生しました。"

            ' GetErrorMessage combines the fixed text with the caught exception, which is shown
            ' with an OK button and the Hand icon. The handler then returns normally, so the form
            ' stays open.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "    F12キー押下"

    ''' --------------------------------------------------
    ''' <summary>
    ''' F12キー押下
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------
    Protected Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' Closes only this form, through the normal Close sequence, so FormClosing handlers
            ' still run and can cancel it.
            CloseForm()
        Catch ex As Exception
            Dim msg As String = "F12KeyDown 押下時に例外が発生しました。"

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "    SF12キー押下"

    ''' --------------------------------------------------
    ''' <summary>
    ''' SF12キー押下
    ''' </summary>
    ''' <remarks>全画面クローズ</remarks>
    ''' --------------------------------------------------
    Protected Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        Try

            ' Unlike F12, this closes all forms that FormController manages, not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            Dim msg As String = "SF12KeyDown 押下時に例外が発生しました。"

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region " 顧問、大蔵オーバーライド禁止 "

    ''' <summary>
    ''' 閉じる処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub CloseForm()

        ' Standard Windows Forms Close: it raises FormClosing, and a handler there can cancel the
        ' close.
        Close()

    End Sub

    ''' <summary>
    ''' 次頁遷移処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub MoveNextPage()
        ' MoveNext is inherited. This wrapper exposes it as Friend, so code outside the class but
        ' in the same assembly can advance the page.
        MoveNext()
    End Sub

#End Region

#Region " ファンクションエリアボタン制御メソッド "

#Region "   ファンクションエリアボタン制御メソッド [制限あり]"

    ''' ==========================================
    ''' <summary>
    ''' 各ファンクションエリアボタンのキーテキストを基に
    ''' 各ファンクションエリアボタンのENABLEを制御する
    ''' </summary>
    ''' ==========================================
    Protected Friend Sub SetF1KeyEnabled(ByVal keyText As String)

        ' Every SetFnKeyEnabled helper follows this pattern: enable the key, then replace its
        ' label with keyText. Passing an empty string leaves the key active but with no label.
        Me.uclBaseFunction.F1Enabled = True
        Me.uclBaseFunction.F1KeyText = keyText

    End Sub

    ''' <summary>
    ''' Same pattern as the F1 helper, applied to the F2 key.
    ''' </summary>
    Protected Friend Sub SetF2KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F2Enabled = True
        Me.uclBaseFunction.F2KeyText = keyText

    End Sub

    Protected Friend Sub SetF3KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F3Enabled = True
        Me.uclBaseFunction.F3KeyText = keyText

    End Sub

    Protected Friend Sub SetF5KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F5Enabled = True
        Me.uclBaseFunction.F5KeyText = keyText

    End Sub

    Protected Friend Sub SetF6KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F6Enabled = True
        Me.uclBaseFunction.F6KeyText = keyText

    End Sub

    Protected Friend Sub SetF7KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F7Enabled = True
        Me.uclBaseFunction.F7KeyText = keyText

    End Sub

    Protected Friend Sub SetF8KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F8Enabled = True
        Me.uclBaseFunction.F8KeyText = keyText

    End Sub

    Protected Friend Sub SetF9KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F9Enabled = True
        Me.uclBaseFunction.F9KeyText = keyText

    End Sub

    Protected Friend Sub SetF10KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F10Enabled = True
        Me.uclBaseFunction.F10KeyText = keyText

    End Sub

    ''' <summary>
    ''' The F12 label set here is independent of MyF12KeyDown. That handler closes the form whatever
    ''' the label says.
    ''' </summary>
    Protected Friend Sub SetF12KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.F12Enabled = True
        Me.uclBaseFunction.F12KeyText = keyText

    End Sub

    ''' <summary>
    ''' The Shift variants work the same way, on the SF properties of the same control.
    ''' </summary>
    Protected Friend Sub SetSF1KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF1Enabled = True
        Me.uclBaseFunction.SF1KeyText = keyText

    End Sub

    Protected Friend Sub SetSF2KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF2Enabled = True
        Me.uclBaseFunction.SF2KeyText = keyText

    End Sub

    Protected Friend Sub SetSF3KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF3Enabled = True
        Me.uclBaseFunction.SF3KeyText = keyText

    End Sub

    Protected Friend Sub SetSF5KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF5Enabled = True
        Me.uclBaseFunction.SF5KeyText = keyText

    End Sub

    Protected Friend Sub SetSF6KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF6Enabled = True
        Me.uclBaseFunction.SF6KeyText = keyText

    End Sub

    Protected Friend Sub SetSF7KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF7Enabled = True
        Me.uclBaseFunction.SF7KeyText = keyText

    End Sub

    Protected Friend Sub SetSF8KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF8Enabled = True
        Me.uclBaseFunction.SF8KeyText = keyText

    End Sub

    Protected Friend Sub SetSF9KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF9Enabled = True
        Me.uclBaseFunction.SF9KeyText = keyText

    End Sub

    Protected Friend Sub SetSF10KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF10Enabled = True
        Me.uclBaseFunction.SF10KeyText = keyText

    End Sub

    Protected Friend Sub SetSF12KeyEnabled(ByVal keyText As String)

        Me.uclBaseFunction.SF12Enabled = True
        Me.uclBaseFunction.SF12KeyText = keyText

    End Sub

    ''' ==========================================
    ''' <summary>
    ''' 各ファンクションエリアボタンのキーテキストおよび
    ''' ENABLEを制御する
    ''' </summary>
    ''' ==========================================
    Protected Friend Sub SetF1KeyDisabled()

        ' Every SetFnKeyDisabled helper clears the label before disabling the key. A disabled key
        ' therefore never keeps an old label, and re-enabling it needs new text through the
        ' matching Enabled helper.
        Me.uclBaseFunction.F1KeyText = String.Empty
        Me.uclBaseFunction.F1Enabled = False

    End Sub

    Protected Friend Sub SetF2KeyDisabled()

        Me.uclBaseFunction.F2KeyText = String.Empty
        Me.uclBaseFunction.F2Enabled = False

    End Sub

    Protected Friend Sub SetF3KeyDisabled()

        Me.uclBaseFunction.F3KeyText = String.Empty
        Me.uclBaseFunction.F3Enabled = False

    End Sub
    Protected Friend Sub SetF5KeyDisabled()

        Me.uclBaseFunction.F5KeyText = String.Empty
        Me.uclBaseFunction.F5Enabled = False

    End Sub

    Protected Friend Sub SetF6KeyDisabled()

        Me.uclBaseFunction.F6KeyText = String.Empty
        Me.uclBaseFunction.F6Enabled = False

    End Sub
    Protected Friend Sub SetF7KeyDisabled()

        Me.uclBaseFunction.F7KeyText = String.Empty
        Me.uclBaseFunction.F7Enabled = False

    End Sub
    Protected Friend Sub SetF8KeyDisabled()

        Me.uclBaseFunction.F8KeyText = String.Empty
        Me.uclBaseFunction.F8Enabled = False

    End Sub

    Protected Friend Sub SetF9KeyDisabled()

        Me.uclBaseFunction.F9KeyText = String.Empty
        Me.uclBaseFunction.F9Enabled = False

    End Sub

    Protected Friend Sub SetF10KeyDisabled()

        Me.uclBaseFunction.F10KeyText = String.Empty
        Me.uclBaseFunction.F10Enabled = False

    End Sub

    ''' <summary>
    ''' Disabling F12 here changes only the control's flag and label.
    ''' </summary>
    Protected Friend Sub SetF12KeyDisabled()

        Me.uclBaseFunction.F12KeyText = String.Empty
        Me.uclBaseFunction.F12Enabled = False

    End Sub
    Protected Friend Sub SetSF1KeyDisabled()

        Me.uclBaseFunction.SF1KeyText = String.Empty
        Me.uclBaseFunction.SF1Enabled = False

    End Sub
    Protected Friend Sub SetSF2KeyDisabled()

        Me.uclBaseFunction.SF2KeyText = String.Empty
        Me.uclBaseFunction.SF2Enabled = False

    End Sub

    Protected Friend Sub SetSF3KeyDisabled()

        Me.uclBaseFunction.SF3KeyText = String.Empty
        Me.uclBaseFunction.SF3Enabled = False

    End Sub
    Protected Friend Sub SetSF5KeyDisabled()

        Me.uclBaseFunction.SF5KeyText = String.Empty
        Me.uclBaseFunction.SF5Enabled = False

    End Sub

    Protected Friend Sub SetSF6KeyDisabled()

        Me.uclBaseFunction.SF6KeyText = String.Empty
        Me.uclBaseFunction.SF6Enabled = False

    End Sub

    Protected Friend Sub SetSF7KeyDisabled()

        Me.uclBaseFunction.SF7KeyText = String.Empty
        Me.uclBaseFunction.SF7Enabled = False

    End Sub
    Protected Friend Sub SetSF8KeyDisabled()

        Me.uclBaseFunction.SF8KeyText = String.Empty
        Me.uclBaseFunction.SF8Enabled = False

    End Sub
    Protected Friend Sub SetSF9KeyDisabled()

        Me.uclBaseFunction.SF9KeyText = String.Empty
        Me.uclBaseFunction.SF9Enabled = False

    End Sub
    Protected Friend Sub SetSF10KeyDisabled()

        Me.uclBaseFunction.SF10KeyText = String.Empty
        Me.uclBaseFunction.SF10Enabled = False

    End Sub
    ''' <summary>
    ''' Same clear-then-disable pattern for Shift+F12.
    ''' </summary>
    Protected Friend Sub SetSF12KeyDisabled()

        Me.uclBaseFunction.SF12KeyText = String.Empty
        Me.uclBaseFunction.SF12Enabled = False

    End Sub
    ''' ==========================================
    ''' <summary>
    ''' ファンクションボタンの状態を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' ==========================================
    Protected Friend Function IsF1KeyEnabled() As Boolean

        ' Each IsFnKeyEnabled reads the control's flag directly rather than keeping a copy. The
        ' result reflects changes made by any caller, not only by the helpers in this class.
        Return Me.uclBaseFunction.F1Enabled

    End Function

    Protected Friend Function IsF2KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F2Enabled

    End Function

    Protected Friend Function IsF3KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F3Enabled

    End Function

    Protected Friend Function IsF5KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F5Enabled

    End Function

    Protected Friend Function IsF6KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F6Enabled

    End Function

    Protected Friend Function IsF7KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F7Enabled

    End Function

    Protected Friend Function IsF8KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F8Enabled

    End Function

    Protected Friend Function IsF9KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F9Enabled

    End Function

    Protected Friend Function IsF10KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F10Enabled

    End Function

    ''' <summary>
    ''' Reads the same F12Enabled flag that SetF12KeyEnabled and SetF12KeyDisabled write.
    ''' </summary>
    Protected Friend Function IsF12KeyEnabled() As Boolean

        Return Me.uclBaseFunction.F12Enabled

    End Function

    Protected Friend Function IsSF1KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF1Enabled

    End Function

    Protected Friend Function IsSF2KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF2Enabled

    End Function

    Protected Friend Function IsSF3KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF3Enabled

    End Function

    Protected Friend Function IsSF5KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF5Enabled

    End Function

    Protected Friend Function IsSF6KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF6Enabled

    End Function

    Protected Friend Function IsSF7KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF7Enabled

    End Function

    Protected Friend Function IsSF8KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF8Enabled

    End Function

    Protected Friend Function IsSF9KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF9Enabled

    End Function

    Protected Friend Function IsSF10KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF10Enabled

    End Function

    ''' <summary>
    ''' Last of the query helpers; it reads SF12Enabled from uclBaseFunction.
    ''' </summary>
    Protected Friend Function IsSF12KeyEnabled() As Boolean

        Return Me.uclBaseFunction.SF12Enabled

    End Function


#Region "   Ｆ１０キー押下"

    ''' --------------------------------------------------
    ''' <summary>
    '''     Ｆ１０キー押下処理を行います．</summary>
    ''' 
    ''' --------------------------------------------------
    Private Sub CallSetActiveAffirmButton()
        ' 画面クラスを取得します
        Dim pageType As Type = Me.CurrentPage.GetType()
        ' SetActiveAffirmationButton メソッドを取得します
        Dim SetActiveAffirmationButtonMothed As System.Reflection.MethodInfo = pageType.GetMethod("SetActiveAffirmationButton", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)

        ' The lookup uses the runtime type of CurrentPage and only Instance or NonPublic binding.
        ' A public method is therefore not found, and neither is a Private method declared on a
        ' base class of the page. If several overloads exist, GetMethod throws
        ' AmbiguousMatchException. Invoke passes no arguments, so the page method must take no
        ' parameters.
        If SetActiveAffirmationButtonMothed Is Nothing Then
            ' The message names only the page type's short Name. The F10 handler turns this
            ' exception into an error dialog.
            Throw New InvalidOperationException(String.Format("ツリーページ画面クラス {0} に SetActiveAffirmationButton メソッドが実装されていません。", pageType.Name))
        End If

        ' メソッドを呼び出します
        SetActiveAffirmationButtonMothed.Invoke(Me.CurrentPage, Nothing)

        ' Reached only after Invoke returns normally. An exception raised inside the page method
        ' arrives wrapped in TargetInvocationException and skips these lines.
        SetActiveAffirmationButtonMothed = Nothing
        pageType = Nothing

    End Sub

#End Region

#End Region

#End Region

#End Region

End Class

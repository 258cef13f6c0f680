' Base tree-input form built on TreeInputBase2 that holds one HtsResultData for its pages, maps
' function keys to page actions, and wraps exclusion-lock handling. F10 moves focus to the current
' page's AffermButton, F12 closes this form, and SF12 closes every form through FormController
' unless isTekiyogakumeisaiInputOpen is True. ExclusionRegist builds exParam from UserContext and
' registers a lock, and ExclusionRelease later sends that same exParam back, so registration has
' to come first. Key-handler errors are shown as messages, while lock-registration errors are
' rethrown to the caller.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("1.5.0")>
Public Class frmHtsTreeInputBase
	Inherits TreeInputBase2

	Sub New()

		' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。

	End Sub

       ''' <summary>
       ''' リザルトデータ
       ''' </summary>
       ''' <remarks>画面で使用するデータを保持するプロパティです</remarks>
       Friend Property HtsData() As Data2025.HtsResultData
           Get
               Return mHtsData
           End Get
           Set(ByVal value As Data2025.HtsResultData)
               mHtsData = value
           End Set
       End Property
       Private mHtsData As Data2025.HtsResultData

       ''' <summary>
       ''' フォーム上にあるすべてのfrmHtsTreePageBaseを返します
       ''' </summary>
       ''' <remarks>デバッグ用やコピー作成時の影響チェック用に作ったプロパティです。実運用での利用は考えていません。</remarks>
       Protected ReadOnly Property Pages() As ArrayList
           Get
               ' A new list is built on every read, and it holds only direct children of
               ' pnlBaseApp that are frmHtsTreePageBase; pages nested inside other containers are
               ' not found.
               Dim RV As New ArrayList
               For Each c As System.Windows.Forms.Control In Me.pnlBaseApp.Controls
                   If TypeOf c Is frmHtsTreePageBase Then
                       RV.Add(c)
                   End If
               Next
               Return RV
           End Get
       End Property

       ''' <summary>
	''' F10ボタン押下時に、登録ボタンへフォーカスを移動する
	''' </summary>
	Private Sub frmTstTreeInputBase_F10KeyDown() Handles Me.F10KeyDown

		Try
               ' If CurrentPage is not a frmHtsTreePageBase, DirectCast throws; if it is Nothing,
               ' reading AffermButton throws. In both cases the error is caught below and shown,
               ' not propagated.
               DirectCast(CurrentPage, frmHtsTreePageBase).AffermButton.Focus()
		Catch ex As Exception
			Dim msg As String = ""
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

		End Try

	End Sub

	''' <summary>
	''' F12が押下された時に閉じる
	''' </summary>
	Private Sub frmTstTreeInputBase_F12KeyDown() Handles Me.F12KeyDown
		Try

			Me.CloseMe()

		Catch ex As Exception
			Dim msg As String = ""
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

		End Try
	End Sub


       ''' <summary>
       ''' Only the SF12 handler sets this, and it sets it to True just before AllClose; nothing in
       ''' this class resets it.
       ''' </summary>
       Protected IsAllCloseFlag As Boolean = False
       ''' <summary>
       ''' While this is True, SF12 returns at once and no form is closed.
       ''' </summary>
       Protected isTekiyogakumeisaiInputOpen As Boolean = False

       Private Sub frmTstTreeInputBase_SF12KeyDown() Handles Me.SF12KeyDown
		' 適用額明細入力クラスを立ち上げている場合
		If isTekiyogakumeisaiInputOpen = True Then
			Return
		End If

           ' The flag is set before AllClose so that it already reads True while the forms are
           ' closing.
           IsAllCloseFlag = True
           FormController.Instance.AllClose()
	End Sub

	' CloseMe()を外部から呼び出せるようにする
	Public Overloads Sub MyClose()
		' Public entry to CloseMe; an exception is shown as an error message, so callers never see
		' it.
		Try
			Me.CloseMe()
		Catch ex As Exception
			Dim msg As String = ""
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

		End Try
	End Sub

       ' MoveNext()を外部から呼び出せるようにする
       Public Overloads Sub MoveNextPage()
           ' Public entry to MoveNext with the same catch-and-show handling as MyClose.
           Try
               Me.MoveNext()
           Catch ex As Exception
               Dim msg As String = ""
               UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

           End Try
       End Sub

       ''' <summary>
       ''' 排他登録パラメータ
       ''' </summary>
       Protected exParam As ExclusionResultData.ExclusionParameters

       ''' <summary>
       ''' 排他エラーフラグ
       ''' </summary>
       Protected IsExclusionError As Boolean = False

       ''' <summary>
       ''' 排他制御を行う
       ''' </summary>
       Protected Sub ExclusionRegist()

           ' Every field of exParam is overwritten on each call, including a fresh GUID, so a
           ' second call replaces the lock identity that ExclusionRelease will send.
           Dim ec As New ExclusionController
           Dim emInfo As New MessageInfoData
           Dim msgGw As New FwkMessageInfoLogicGW

           Dim exData As ExclusionResultData

           'パラメータ設定
           exParam.ExclusionGuid = System.Guid.NewGuid().ToString
           exParam.JimushoID = Me.UserContext.JimushoID
           exParam.UserID = Me.UserContext.User.UserID
           exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
           exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
           exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
           exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
           exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
           exParam.SubSystemID = Me.UserContext.SubSystemID
           ' The function ID is a fixed literal, so every form derived from this class registers
           ' under the same value.
           exParam.DetailesFuncID = "HtsF"

           '排他制御を行う
           Try
               ' Any failure is wrapped in Pap05Exception with the original as inner exception and
               ' propagates, unlike the key handlers, which swallow errors.
               exData = ec.ExclusionRegister(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.Level8, False)

           Catch ex As Exception
               Throw New Framework.Library.Pap05Exception("排他制御でエラーが発生しました。", ex)
           End Try

           ' CheckResult False means the lock was not obtained; the message text is looked up by
           ' key rather than hard-coded.
           If exData.CheckResult = False Then
               '取得できない場合は、エラーメッセージ文言(小物差)取得し、メッセージを表示する。
               emInfo = msgGw.GetMessageInfo(Me.UserContext, "Exclusion_Err_Komonsaki")
               UIUtil.ShowErrorMessage(emInfo.MessageContents)

               IsExclusionError = True
               ' The method returns normally after closing, so callers must test IsExclusionError
               ' to know the lock failed.
               Me.Close()

           End If

       End Sub

       ''' <summary>
       ''' 排他を解除する
       ''' </summary>
       Protected Sub ExclusionRelease()

           ' Must run after ExclusionRegist so that exParam carries the GUID and IDs of the lock
           ' being released.
           Dim ec As New ExclusionController
           Dim exData As ExclusionResultData
           Dim exRet As Boolean

           'すでに起案取消が行われているかどうか調べる
           exData = ec.ExclusionCheck(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)

           '起案取消が行われていない時、排他ロックを解除する
           If exData.CheckResult = False Then
               ' Release happens only when the check returns False; when it returns True, nothing
               ' is released.
               exRet = ec.ExclusionRelease(Me.UserContext, exParam, True)
           End If

       End Sub


   End Class

' Tree-input base form on TreeInputBase2 for pages of type frmHtsTreePageBase2, holding one
' HtsNofushoOutputResultData. It follows the same key and lock pattern as frmHtsTreeInputBase,
' with some differences. SF12 calls AllClose with no guard, and error messages are fixed text with
' no exception details. Close and MoveNext are shadowed by catch-and-show wrappers.
' ExclusionRegist fills exParam and ExclusionRelease reuses it, so registration must precede
' release, and a failed registration closes the form through CloseMe.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute


<ClassVersionAttribute("1.0.0")>
Public Class frmHtsTreeInputBase2
	Inherits TreeInputBase2

	Protected IsAllCloseFlag As Boolean = False

	Sub New()

		' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。

	End Sub

	''' <summary>
	''' リザルトデータ
	''' </summary>
	''' <remarks>画面で使用するデータを保持するプロパティです</remarks>
	Friend Property HtsNofushoOutputData() As Data2025.HtsNofushoOutputResultData
		Get
			Return m_HtsNofushoOutputResultData
		End Get
		Set(ByVal value As Data2025.HtsNofushoOutputResultData)
			m_HtsNofushoOutputResultData = value
		End Set
	End Property
	Private m_HtsNofushoOutputResultData As Data2025.HtsNofushoOutputResultData

	''' <summary>
	''' フォーム上にあるすべてのfrmHtsTreePageBase2を返します
	''' </summary>
	''' <remarks>デバッグ用やコピー作成時の影響チェック用に作ったプロパティです。実運用での利用は考えていません。</remarks>
	Protected ReadOnly Property Pages() As ArrayList
		Get
			' Only direct children of pnlBaseApp that are frmHtsTreePageBase2 are collected, and a
			' new list is built on each read.
			Dim RV As New ArrayList
			For Each c As System.Windows.Forms.Control In Me.pnlBaseApp.Controls
				If TypeOf c Is frmHtsTreePageBase2 Then
					RV.Add(c)
				End If
			Next
			Return RV
		End Get
	End Property

	''' <summary>
	''' F10ボタン押下時に、登録ボタンへフォーカスを移動する
	''' </summary>
	Private Sub frmHtsTreeInputBase_F10KeyDown() Handles Me.F10KeyDown

		Try
			' A wrong page type or a Nothing CurrentPage throws here, and the handler reduces it
			' to a fixed message.
			DirectCast(CurrentPage, frmHtsTreePageBase2).AffermButton.Focus()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")

		End Try

	End Sub

	''' <summary>
	''' F12が押下された時に閉じる
	''' </summary>
	Private Sub frmHtsTreeInputBase_F12KeyDown() Handles Me.F12KeyDown
		Try

			Me.CloseMe()

		Catch ex As Exception
			UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")

		End Try
	End Sub

	''' <summary>
	''' Shadows hides the inherited Close only for calls made through a frmHtsTreeInputBase2-typed
	''' reference; a call through a base-typed reference still reaches the base Close, because
	''' Shadows is not virtual dispatch.
	''' </summary>
	Public Shadows Sub Close()
		Try
			Me.CloseMe()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。")

		End Try
	End Sub

	Public Shadows Sub MoveNext()
		Try
			' MyBase is needed here; calling MoveNext unqualified would call this shadowing method
			' again.
			MyBase.MoveNext()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。")

		End Try
	End Sub

	Private Sub frmHtsTreeInputBase_SF12KeyDown() Handles Me.SF12KeyDown
		' No open-dialog check and no flag are set here, so SF12 always asks FormController to
		' close every form.
		FormController.Instance.AllClose()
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

		' Each call regenerates the GUID and recopies the IDs from UserContext and its Komonsaki
		' into exParam.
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
		exParam.DetailesFuncID = "HtsF"

		'排他制御を行う
		Try
			' A registration error is rethrown as Pap05Exception with the inner exception kept;
			' only a False CheckResult is handled here.
			exData = ec.ExclusionRegister(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.Level8, False)

		Catch ex As Exception
			Throw New Framework.Library.Pap05Exception("排他制御でエラーが発生しました。", ex)
		End Try

		If exData.CheckResult = False Then
			'取得できない場合は、エラーメッセージ文言(小物差)取得し、メッセージを表示する。
			emInfo = msgGw.GetMessageInfo(Me.UserContext, "Exclusion_Err_Komonsaki")
			UIUtil.ShowErrorMessage(emInfo.MessageContents)

			IsExclusionError = True
			' CloseMe is called directly rather than the shadowed Close, so a failure while
			' closing is not caught in this method.
			Me.CloseMe()

		End If

	End Sub

	''' <summary>
	''' 排他を解除する
	''' </summary>
	Protected Sub ExclusionRelease()

		' Relies on the exParam set by ExclusionRegist, and a release call is sent only when the
		' check returns False.
		Dim ec As New ExclusionController
		Dim exData As ExclusionResultData
		Dim exRet As Boolean

		'すでに起案取消が行われているかどうか調べる
		exData = ec.ExclusionCheck(Me.UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)

		'起案取消が行われていない時、排他ロックを解除する
		If exData.CheckResult = False Then
			exRet = ec.ExclusionRelease(Me.UserContext, exParam, True)
		End If

	End Sub


End Class

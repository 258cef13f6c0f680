' Shows a screen that, once it holds an exclusive lock on the current client, lets the user press
' F10 to back up data for the client ID returned by the gateway and optionally copy My Number
' fields. Load registers the lock first and skips the rest of its setup if registration is
' refused, and Closing releases the lock. The F10 handler fetches the ID, asks for confirmation,
' and decides whether to copy My Number data. It then shows a progress dialog, runs the backup and
' the optional copy, and closes the form through the F12 handler.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

<Framework.Library.Attribute.ClassVersionAttribute("11.4.0")>
Public Class frmHtsShuseiShinkoku
	Inherits FormBase

	''' <summary>
	''' Shared by the F10 handler, which overwrites msgData on each message lookup; ExclusionRegist
	''' declares its own locals with these names instead.
	''' </summary>
	Private msgData As New MessageInfoData
	Private msgGW As New FwkMessageInfoLogicGW
	Private shuseiGW As New HtsShuseiShinkokuBusinessLogicGW

	''' <summary>
	''' Filled in by ExclusionRegist and read again by ExclusionRelease, so the release refers to
	''' the same GUID and client range that were registered.
	''' </summary>
	Protected exParam As ExclusionResultData.ExclusionParameters
	''' <summary>
	''' Set only when lock registration is refused, so that Load stops before loading guidance and
	''' the header.
	''' </summary>
	Protected IsExclusionError As Boolean = False

	Public Sub New()
		' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

	End Sub

	Private Sub frmHtsShuseiShinkoku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The lock is taken before any data is loaded; on refusal ExclusionRegist has already
		' called Close, and the check below skips the remaining setup.
		Me.ExclusionRegist()

		If Me.IsExclusionError Then
			Exit Sub ' ここで処理を終了
		End If

		lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)

		' ガイダンス
		Dim work As New HtsFixGuideLogicGW
		Dim GuideData As HtsFixGuideData = work.GetGuideData(UserContext, Me.Name)
		lblKoteiGuide.Text = GuideData.GetGuideinfo(Me.Name)
		' ヘッダーコントロールセット
		UclHtsHeader1.Load_control(UserContext.JimushoID, _
								   UserContext.User.UserID, _
								   UserContext.User.Password, _
								   UserContext.SubSystemVersion, _
								   UserContext.Komonsaki.NaibuID)

	End Sub

	Private Sub frmHtsShuseiShinkoku_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		Me.ExclusionRelease()
	End Sub

	Private Sub JalnorexFunctionControl1_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown

		Dim pd As JalnorexProgressDialog = Nothing
		Try
			'申告者情報取得
			Dim KomonsakiID As String = shuseiGW.GetKomonsakiID(UserContext)

			' An ID of "0" is handled as an error: the backup error message is shown and the form
			' closes once OK is pressed.
			If KomonsakiID = "0" Then

				msgData = msgGW.GetMessageInfo(UserContext, "Hts_Err_BakeUp", "", "", "", "", "", "")
				Dim mr_err As DialogResult = UIUtil.ShowErrorMessage(msgData.MessageContents, _
																	 MessageBoxButtons.OK, _
																	 MessageBoxIcon.Error, _
																	 False)
				If mr_err = DialogResult.OK Then
					Me.CloseMe()
					Exit Sub
				End If
			Else
				'「最優先事項」メッセージ取得
				msgData = msgGW.GetMessageInfo(UserContext, "MsgShuseishinkokuHenko", "", "", "", "", "", "")

				' The confirmation text carries a %Data% placeholder that is filled with the ID
				' just fetched.
				Dim replaceContent As String = msgData.MessageContents.Replace("%Data%", KomonsakiID)

				Dim mr As DialogResult = UIUtil.ShowConfirmMessage(replaceContent, _
																   MessageBoxButtons.YesNo, _
																   MessageBoxIcon.Question, _
																   False)


				Select Case mr
					Case DialogResult.Yes

						' Starts as True and stays True only when the licence is not permitted and
						' the My Number lock status is Unlocked. In either prompt below, Yes
						' continues with the flag False and No returns before any backup runs.
						Dim isNmbFukusha As Boolean = True

						If Framework.UI.AccessController.Instance.HasMyNumberLicenceFuncPermission(UserContext, UserContext.User.UserID) = FwkConst.LicenceFuncPermissionKbn.Permitted Then
							'マイナンバー所持ライセンスが許諾されている場合、確認メッセージ
							If UIUtil.ShowMessage(UserContext, "Cmm_NmbFukushaCon", "", "", "", "", "", "") _
							= DialogResult.Yes Then
								'「はい」の場合業務続行
								isNmbFukusha = False
							Else
								'「いいえ」の場合処理終了
								Return

							End If
						Else
							If New FwkMyNumberUtilLogicGW().GetMyNumberLockStatus(UserContext) <> FwkConst.MyNumberLockStatus.Unlocked Then
								'マイナンバーロック状態.アクセス処理ユーザーIDは利用者IDと異なるため、確認メッセージ
								If UIUtil.ShowMessage(UserContext, "Cmm_NmbKomonsakiFukushaNumberLockCon", "", "", "", "", "", "") _
								= DialogResult.Yes Then
									'「はい」の場合、情報の複写は行わない
									isNmbFukusha = False
								Else
									'「いいえ」の場合処理終了
									Return
								End If
							End If
						End If


						' The dialog is created before the backup so the Catch block can dispose
						' it if BackUpData or CopyMyNumber throws.
						pd = New JalnorexProgressDialog
						pd.Title = "処理中"
						pd.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
						pd.UseWaitMessage = True
						pd.Show()

						'処理メイン
						Dim result As ResultData = shuseiGW.BackUpData(UserContext, KomonsakiID)

						' Copies from the logged-in context's client ID to the ID fetched above.
						If isNmbFukusha Then
							'申告者マスタ.マイナンバー項目群、利用者マスタ.マイナンバー項目群
							Dim komonsakiGw As New Framework.UI.ServiceGateway.FwkKomonsakiUtilLogicGW
							'「マイナンバーの複写」
							komonsakiGw.CopyMyNumber(UserContext, UserContext.Komonsaki.KomonsakiID, KomonsakiID)

						End If

						If IsNothing(pd) = False Then
							pd.Dispose()
						End If

						'処理が完了したら、ただちに自動的に終了する
						JalnorexFunctionControl1_F12KeyDown()

					Case DialogResult.No
						Exit Sub
				End Select
			End If

		Catch ex As Exception
			If IsNothing(pd) = False Then
				pd.Dispose()
			End If
			Dim message As String = ex.Message
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), _
									MessageBoxButtons.OK, _
									MessageBoxIcon.Error, _
									False)
		End Try

	End Sub

	Private Sub JalnorexFunctionControl1_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown
		Me.CloseMe()
	End Sub

	Private Sub JalnorexFunctionControl1_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
		' Shift+F12 closes every form through FormController, not just this one.
		FormController.Instance.AllClose()
	End Sub

#Region "排他関連処理"
	''' <summary>
	''' Builds exParam with a fresh GUID, the user and client identifiers, and the year ranges, then
	''' registers it at the KomonsakiInfoBatch level. A failure inside the controller is rethrown as
	''' Pap05Exception, while a refused registration shows a message, sets IsExclusionError and
	''' closes the form.
	''' </summary>
	Protected Sub ExclusionRegist()

		Dim exController As ExclusionController = New ExclusionController
		Dim msgData As New MessageInfoData
		Dim msgGW As New FwkMessageInfoLogicGW

		exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
		exParam.JimushoID = UserContext.JimushoID
		exParam.UserID = UserContext.User.UserID
		exParam.NaibuID = UserContext.Komonsaki.NaibuID
		exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
		exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
		exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
		exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
		exParam.SubSystemID = UserContext.SubSystemID
		exParam.DetailesFuncID = "HtsF"


		Dim excResult As ExclusionResultData
		Try
			excResult = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.KomonsakiInfoBatch, False)
		Catch ex As Exception
			Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
		End Try
		If excResult.CheckResult = False Then
			msgData = msgGW.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
			UIUtil.ShowErrorMessage(msgData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
			Me.IsExclusionError = True
			Me.Close()
		End If

	End Sub

	''' <summary>
	''' Runs on every close, including after a refused registration. It checks exParam at level None
	''' and calls ExclusionRelease only when the check returns CheckResult False.
	''' </summary>
	Protected Sub ExclusionRelease()

		Dim exController As ExclusionController = New ExclusionController
		Dim excResult As ExclusionResultData = exController.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)

		If excResult.CheckResult = False Then
			Dim resultFlg As Boolean = exController.ExclusionRelease(UserContext, exParam, True)
		End If

	End Sub
#End Region

End Class

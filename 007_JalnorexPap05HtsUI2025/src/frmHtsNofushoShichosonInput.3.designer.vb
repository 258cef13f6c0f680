Partial Public Class frmHtsNofushoShichosonInput
	Inherits frmHtsTreePageBase2


#Region "[StrEnum]"

	''' <summary>
	''' 市町村コード名称列挙
	''' </summary>
	Public Enum StrNofusho

		'	property	title

		TodofukenName = 0									'	都道府県名
		Sicyousonmei										'	市町村名
		Sicyousonkoodo										'	市町村コード
		Kouzabango											'	口座番号
		Kanyuusya											'	加入者
		Syorizigou											'	処理時刻
		NofuKanriNumber										'	納付書管理番号
		Houzinzeiwarigaku									'	法人税割額
		Kintouwarigaku										'	均等割額
		Entaikin											'	延滞金
		Koumokumei											'	項目名
		Goukei												'	合計
		Ginkoumei											'	銀行名
		Sitenmei											'	支店名
		Yuubinbangou										'	郵便番号
		Torimatomekyoku										'	取扱局

	End Enum

#End Region

#Region "[Fファンクションコントロール設定]"

	''' <summary>
	''' ファンクションコントロール設定処理です。
	''' </summary>
	Private Sub InitFunctionButton()
		'	ファンクション設定処理
		Dim uclBase = DirectCast(Framework.UI.UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)
		uclBase.F1Enabled = True
		uclBase.F1KeyText = ("ヘルプ")
		uclBase.F2Enabled = True
		uclBase.F2KeyText = ("前へ")
		uclBase.F3Enabled = True
		uclBase.F3KeyText = ("次へ")
		uclBase.F4Enabled = False
		uclBase.F4KeyText = ("")
		uclBase.F5Enabled = False
		uclBase.F5KeyText = ("")
		uclBase.F6Enabled = False
		uclBase.F6KeyText = ("")
		uclBase.F7Enabled = False
		uclBase.F7KeyText = ("")
		uclBase.F8Enabled = False
		uclBase.F8KeyText = ("")
		uclBase.F9Enabled = True
		uclBase.F9KeyText = ("出力指示")
		uclBase.F10Enabled = True
		uclBase.F10KeyText = ("確認へ")
		uclBase.F11Enabled = False
		uclBase.F11KeyText = ("")
		uclBase.F12Enabled = True
		uclBase.F12KeyText = ("終了")

		uclBase.SF1Enabled = True
		uclBase.SF1KeyText = ("項目ﾍﾙﾌﾟ")
		uclBase.SF2Enabled = False
		uclBase.SF2KeyText = ("")
		uclBase.SF3Enabled = False
		uclBase.SF3KeyText = ("")
		uclBase.SF4Enabled = False
		uclBase.SF4KeyText = ("")
		uclBase.SF5Enabled = False
		uclBase.SF5KeyText = ("")
		uclBase.SF6Enabled = False
		uclBase.SF6KeyText = ("")
		uclBase.SF7Enabled = False
		uclBase.SF7KeyText = ("")
		uclBase.SF8Enabled = False
		uclBase.SF8KeyText = ("")
		uclBase.SF9Enabled = False
		uclBase.SF9KeyText = ("")
		uclBase.SF10Enabled = False
		uclBase.SF10KeyText = ("")
		uclBase.SF11Enabled = False
		uclBase.SF11KeyText = ("")
		uclBase.SF12Enabled = True
		uclBase.SF12KeyText = ("全終了")
	End Sub


	''' <summary>
	''' F5ファンクションを使用可にする処理です。
	''' </summary>
	Private Sub EnabledFunction()
		If IsNothing(UclBaseFunction) Then
			Return
		End If
		UclBaseFunction.F5KeyText = "上書切替"
		UclBaseFunction.F5Enabled = True
	End Sub

	''' <summary>
	''' F5ファンクションを使用不可にする処理です。
	''' </summary>
	Private Sub DisabledFunction()
		If IsNothing(UclBaseFunction) Then
			Return
		End If
		UclBaseFunction.F5KeyText = ""
		UclBaseFunction.F5Enabled = False
	End Sub


#End Region


#Region "[改行コード編集処理]"
	''' <summary>
	''' 改行コード編集処理です。
	''' </summary>
	''' <param name="str">対象文字列</param>
	''' <param name="maxLen">エリアサイズ</param>
	''' <returns>返還後文字列</returns>
	Private Function StrCrLfEdit(ByVal str As String, ByVal maxLen As Integer) As String

		str = str.Replace(ControlChars.CrLf, "")

		Dim byteLen As Integer = 0
		Dim encShift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
		For i As Integer = 1 To Len(str)
			byteLen += encShift_JIS.GetBytes(Mid(str, i, 1)).Length
			If maxLen < byteLen Then
				Return Mid(str, 1, i - 1) & ControlChars.CrLf & Mid(str, i, Len(str) - i + 1)
			End If
		Next

		Return str

	End Function
	''' <summary>
	''' 改行コードを外す処理です。
	''' </summary>
	''' <param name="str">対象文字列</param>
	''' <returns>返還後文字列</returns>
	Private Function strNoCrLfEdit(ByVal str As String) As String

		Return str.Replace(ControlChars.CrLf, "")

	End Function
#End Region

End Class

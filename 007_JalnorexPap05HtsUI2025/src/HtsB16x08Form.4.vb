' Copies the form's six-period input grid into the HtsB16x08 table of ShinkokushoInputData, runs
' the B16x08 calculations through HtsB16x08CalcLogicGW, checks paired date editors, and switches
' the F5 function key on or off. Data flows from the controls into ShinkokushoInputData, is
' converted to a DataSet for the gateway, and the returned DataSet is merged back by
' HtsCommon.SetCalcData. CalcBeppyoHtsB16x08 performs the whole round trip itself, calling GetData
' before the gateway and SetData(False) after it. CalcControlHtsB16x08 performs only the gateway
' call and the merge, so ShinkokushoInputData must already be current when it runs. The date check
' reports a failure through SetErrorDateTimeEditor and returns True.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB16x08
	Inherits frmHtsTreePageBase

#Region "非編集項目"
	''' <summary>
	''' Rebuilds the table from scratch on every call. The Clear first means repeated calls never
	''' leave stale or duplicate rows. Exactly six rows are then added, each with MeisaiID "0" to
	''' "5" and the office and client IDs taken from UserContext.
	''' </summary>
	Private Sub GetDataB16x08x()
		Dim sRow As Integer = 0
		ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.Clear()
		' Row index and control suffix run in opposite directions: row n reads the controls ending
		' in 6 − n. So MeisaiID "0" takes the boxes ending in 6, and MeisaiID "5" takes the boxes
		' ending in 1.
		For sRow = 0 To 5
			Dim rowB16x08 As HtsB16x08Data.M_HtsB16x08Row
			rowB16x08 = ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.NewM_HtsB16x08Row()
			rowB16x08.JimushoID = UserContext.JimushoID
			rowB16x08.NaibuID = UserContext.Komonsaki.NaibuID
			rowB16x08.MeisaiID = sRow.ToString()
			Select Case sRow
				' Row 0 sets no NJigyoNendoFrom or NJigyoNendoTo, so those two columns keep
				' whatever a new row starts with. Every other column is filled the same way as in
				' rows 1 to 5.
				Case 0
					' Each amount is read through HtsCommon.GetNValue, and each ...Kbn column
					' stores its editor's IsOverWrite flag beside the value. NShutokuKingakuTotal,
					' NSonkinKeiriGaku, NZenkiKurikoshiGaku, NZenkiShokyakuGaku and
					' NZenkiShokyakuTsuki carry no flag.
					rowB16x08.NShutokuKingakuTotal = HtsCommon.GetNValue(txtShutokuKagakuGokei6)
					rowB16x08.NTokiTsuki = HtsCommon.GetNValue(txtTogetsuTukisu6)
					rowB16x08.TokiTsukiKbn = txtTogetsuTukisu6.IsOverWrite
					rowB16x08.NSonkinSannyuLimit = HtsCommon.GetNValue(txtTokibunSonkinSannyuGendo6)
					rowB16x08.SonkinSannyuLimitKbn = txtTokibunSonkinSannyuGendo6.IsOverWrite
					rowB16x08.NSonkinKeiriGaku = HtsCommon.GetNValue(txtTokibunSonkinKeiriGaku6)
					rowB16x08.NSonkinSannyuFusokuGaku = HtsCommon.GetNValue(txtSonkinSannyuFusokuGaku6)
					rowB16x08.SonkinSannyuFusokuGakuKbn = txtSonkinSannyuFusokuGaku6.IsOverWrite
					rowB16x08.NSonkinSannyuChokaGaku = HtsCommon.GetNValue(txtSonkinSannyuGendoChokaGaku6)
					rowB16x08.SonkinSannyuChokaGakuKbn = txtSonkinSannyuGendoChokaGaku6.IsOverWrite
					rowB16x08.NZenkiKurikoshiGaku = HtsCommon.GetNValue(txtZenkiKurikoshi6)
					rowB16x08.NTokiSonkinNinyoGaku = HtsCommon.GetNValue(txtTokiSonkinNinyoGaku6)
					rowB16x08.TokiSonkinNinyoGakuKbn = txtTokiSonkinNinyoGaku6.IsOverWrite
					rowB16x08.NYokukiKurikoshiGaku = HtsCommon.GetNValue(txtYokuKiKurikoshiGaku6)
					rowB16x08.YokukiKurikoshiGakuKbn = txtYokuKiKurikoshiGaku6.IsOverWrite
					rowB16x08.NZenkiShokyakuGaku = HtsCommon.GetNValue(txtZenkiShokyakuGaku6)
					rowB16x08.NZenkiShokyakuTsuki = HtsCommon.GetNValue(txtZenkiShokyakuTuki6)
				Case 1
					rowB16x08.NJigyoNendoFrom = HtsCommon.GetNValue(txtJigyoNendo5)
					rowB16x08.NJigyoNendoTo = HtsCommon.GetNValue(txtRenketsuJigyoNendo5)
					rowB16x08.NShutokuKingakuTotal = HtsCommon.GetNValue(txtShutokuKagakuGokei5)
					rowB16x08.NTokiTsuki = HtsCommon.GetNValue(txtTogetsuTukisu5)
					rowB16x08.TokiTsukiKbn = txtTogetsuTukisu5.IsOverWrite
					rowB16x08.NSonkinSannyuLimit = HtsCommon.GetNValue(txtTokibunSonkinSannyuGendo5)
					rowB16x08.SonkinSannyuLimitKbn = txtTokibunSonkinSannyuGendo5.IsOverWrite
					rowB16x08.NSonkinKeiriGaku = HtsCommon.GetNValue(txtTokibunSonkinKeiriGaku5)
					rowB16x08.NSonkinSannyuFusokuGaku = HtsCommon.GetNValue(txtSonkinSannyuFusokuGaku5)
					rowB16x08.SonkinSannyuFusokuGakuKbn = txtSonkinSannyuFusokuGaku5.IsOverWrite
					rowB16x08.NSonkinSannyuChokaGaku = HtsCommon.GetNValue(txtSonkinSannyuGendoChokaGaku5)
					rowB16x08.SonkinSannyuChokaGakuKbn = txtSonkinSannyuGendoChokaGaku5.IsOverWrite
					rowB16x08.NZenkiKurikoshiGaku = HtsCommon.GetNValue(txtZenkiKurikoshi5)
					rowB16x08.NTokiSonkinNinyoGaku = HtsCommon.GetNValue(txtTokiSonkinNinyoGaku5)
					rowB16x08.TokiSonkinNinyoGakuKbn = txtTokiSonkinNinyoGaku5.IsOverWrite
					rowB16x08.NYokukiKurikoshiGaku = HtsCommon.GetNValue(txtYokuKiKurikoshiGaku5)
					rowB16x08.YokukiKurikoshiGakuKbn = txtYokuKiKurikoshiGaku5.IsOverWrite
					rowB16x08.NZenkiShokyakuGaku = HtsCommon.GetNValue(txtZenkiShokyakuGaku5)
					rowB16x08.NZenkiShokyakuTsuki = HtsCommon.GetNValue(txtZenkiShokyakuTuki5)
				Case 2
					rowB16x08.NJigyoNendoFrom = HtsCommon.GetNValue(txtJigyoNendo4)
					rowB16x08.NJigyoNendoTo = HtsCommon.GetNValue(txtRenketsuJigyoNendo4)
					rowB16x08.NShutokuKingakuTotal = HtsCommon.GetNValue(txtShutokuKagakuGokei4)
					rowB16x08.NTokiTsuki = HtsCommon.GetNValue(txtTogetsuTukisu4)
					rowB16x08.TokiTsukiKbn = txtTogetsuTukisu4.IsOverWrite
					rowB16x08.NSonkinSannyuLimit = HtsCommon.GetNValue(txtTokibunSonkinSannyuGendo4)
					rowB16x08.SonkinSannyuLimitKbn = txtTokibunSonkinSannyuGendo4.IsOverWrite
					rowB16x08.NSonkinKeiriGaku = HtsCommon.GetNValue(txtTokibunSonkinKeiriGaku4)
					rowB16x08.NSonkinSannyuFusokuGaku = HtsCommon.GetNValue(txtSonkinSannyuFusokuGaku4)
					rowB16x08.SonkinSannyuFusokuGakuKbn = txtSonkinSannyuFusokuGaku4.IsOverWrite
					rowB16x08.NSonkinSannyuChokaGaku = HtsCommon.GetNValue(txtSonkinSannyuGendoChokaGaku4)
					rowB16x08.SonkinSannyuChokaGakuKbn = txtSonkinSannyuGendoChokaGaku4.IsOverWrite
					rowB16x08.NZenkiKurikoshiGaku = HtsCommon.GetNValue(txtZenkiKurikoshi4)
					rowB16x08.NTokiSonkinNinyoGaku = HtsCommon.GetNValue(txtTokiSonkinNinyoGaku4)
					rowB16x08.TokiSonkinNinyoGakuKbn = txtTokiSonkinNinyoGaku4.IsOverWrite
					rowB16x08.NYokukiKurikoshiGaku = HtsCommon.GetNValue(txtYokuKiKurikoshiGaku4)
					rowB16x08.YokukiKurikoshiGakuKbn = txtYokuKiKurikoshiGaku4.IsOverWrite
					rowB16x08.NZenkiShokyakuGaku = HtsCommon.GetNValue(txtZenkiShokyakuGaku4)
					rowB16x08.NZenkiShokyakuTsuki = HtsCommon.GetNValue(txtZenkiShokyakuTuki4)
				Case 3
					rowB16x08.NJigyoNendoFrom = HtsCommon.GetNValue(txtJigyoNendo3)
					rowB16x08.NJigyoNendoTo = HtsCommon.GetNValue(txtRenketsuJigyoNendo3)
					rowB16x08.NShutokuKingakuTotal = HtsCommon.GetNValue(txtShutokuKagakuGokei3)
					rowB16x08.NTokiTsuki = HtsCommon.GetNValue(txtTogetsuTukisu3)
					rowB16x08.TokiTsukiKbn = txtTogetsuTukisu3.IsOverWrite
					rowB16x08.NSonkinSannyuLimit = HtsCommon.GetNValue(txtTokibunSonkinSannyuGendo3)
					rowB16x08.SonkinSannyuLimitKbn = txtTokibunSonkinSannyuGendo3.IsOverWrite
					rowB16x08.NSonkinKeiriGaku = HtsCommon.GetNValue(txtTokibunSonkinKeiriGaku3)
					rowB16x08.NSonkinSannyuFusokuGaku = HtsCommon.GetNValue(txtSonkinSannyuFusokuGaku3)
					rowB16x08.SonkinSannyuFusokuGakuKbn = txtSonkinSannyuFusokuGaku3.IsOverWrite
					rowB16x08.NSonkinSannyuChokaGaku = HtsCommon.GetNValue(txtSonkinSannyuGendoChokaGaku3)
					rowB16x08.SonkinSannyuChokaGakuKbn = txtSonkinSannyuGendoChokaGaku3.IsOverWrite
					rowB16x08.NZenkiKurikoshiGaku = HtsCommon.GetNValue(txtZenkiKurikoshi3)
					rowB16x08.NTokiSonkinNinyoGaku = HtsCommon.GetNValue(txtTokiSonkinNinyoGaku3)
					rowB16x08.TokiSonkinNinyoGakuKbn = txtTokiSonkinNinyoGaku3.IsOverWrite
					rowB16x08.NYokukiKurikoshiGaku = HtsCommon.GetNValue(txtYokuKiKurikoshiGaku3)
					rowB16x08.YokukiKurikoshiGakuKbn = txtYokuKiKurikoshiGaku3.IsOverWrite
					rowB16x08.NZenkiShokyakuGaku = HtsCommon.GetNValue(txtZenkiShokyakuGaku3)
					rowB16x08.NZenkiShokyakuTsuki = HtsCommon.GetNValue(txtZenkiShokyakuTuki3)
				Case 4
					rowB16x08.NJigyoNendoFrom = HtsCommon.GetNValue(txtJigyoNendo2)
					rowB16x08.NJigyoNendoTo = HtsCommon.GetNValue(txtRenketsuJigyoNendo2)
					rowB16x08.NShutokuKingakuTotal = HtsCommon.GetNValue(txtShutokuKagakuGokei2)
					rowB16x08.NTokiTsuki = HtsCommon.GetNValue(txtTogetsuTukisu2)
					rowB16x08.TokiTsukiKbn = txtTogetsuTukisu2.IsOverWrite
					rowB16x08.NSonkinSannyuLimit = HtsCommon.GetNValue(txtTokibunSonkinSannyuGendo2)
					rowB16x08.SonkinSannyuLimitKbn = txtTokibunSonkinSannyuGendo2.IsOverWrite
					rowB16x08.NSonkinKeiriGaku = HtsCommon.GetNValue(txtTokibunSonkinKeiriGaku2)
					rowB16x08.NSonkinSannyuFusokuGaku = HtsCommon.GetNValue(txtSonkinSannyuFusokuGaku2)
					rowB16x08.SonkinSannyuFusokuGakuKbn = txtSonkinSannyuFusokuGaku2.IsOverWrite
					rowB16x08.NSonkinSannyuChokaGaku = HtsCommon.GetNValue(txtSonkinSannyuGendoChokaGaku2)
					rowB16x08.SonkinSannyuChokaGakuKbn = txtSonkinSannyuGendoChokaGaku2.IsOverWrite
					rowB16x08.NZenkiKurikoshiGaku = HtsCommon.GetNValue(txtZenkiKurikoshi2)
					rowB16x08.NTokiSonkinNinyoGaku = HtsCommon.GetNValue(txtTokiSonkinNinyoGaku2)
					rowB16x08.TokiSonkinNinyoGakuKbn = txtTokiSonkinNinyoGaku2.IsOverWrite
					rowB16x08.NYokukiKurikoshiGaku = HtsCommon.GetNValue(txtYokuKiKurikoshiGaku2)
					rowB16x08.YokukiKurikoshiGakuKbn = txtYokuKiKurikoshiGaku2.IsOverWrite
					rowB16x08.NZenkiShokyakuGaku = HtsCommon.GetNValue(txtZenkiShokyakuGaku2)
					rowB16x08.NZenkiShokyakuTsuki = HtsCommon.GetNValue(txtZenkiShokyakuTuki2)
				Case 5
					rowB16x08.NJigyoNendoFrom = HtsCommon.GetNValue(txtJigyoNendo1)
					rowB16x08.NJigyoNendoTo = HtsCommon.GetNValue(txtRenketsuJigyoNendo1)
					rowB16x08.NShutokuKingakuTotal = HtsCommon.GetNValue(txtShutokuKagakuGokei1)
					rowB16x08.NTokiTsuki = HtsCommon.GetNValue(txtTogetsuTukisu1)
					rowB16x08.TokiTsukiKbn = txtTogetsuTukisu1.IsOverWrite
					rowB16x08.NSonkinSannyuLimit = HtsCommon.GetNValue(txtTokibunSonkinSannyuGendo1)
					rowB16x08.SonkinSannyuLimitKbn = txtTokibunSonkinSannyuGendo1.IsOverWrite
					rowB16x08.NSonkinKeiriGaku = HtsCommon.GetNValue(txtTokibunSonkinKeiriGaku1)
					rowB16x08.NSonkinSannyuFusokuGaku = HtsCommon.GetNValue(txtSonkinSannyuFusokuGaku1)
					rowB16x08.SonkinSannyuFusokuGakuKbn = txtSonkinSannyuFusokuGaku1.IsOverWrite
					rowB16x08.NSonkinSannyuChokaGaku = HtsCommon.GetNValue(txtSonkinSannyuGendoChokaGaku1)
					rowB16x08.SonkinSannyuChokaGakuKbn = txtSonkinSannyuGendoChokaGaku1.IsOverWrite
					rowB16x08.NZenkiKurikoshiGaku = HtsCommon.GetNValue(txtZenkiKurikoshi1)
					rowB16x08.NTokiSonkinNinyoGaku = HtsCommon.GetNValue(txtTokiSonkinNinyoGaku1)
					rowB16x08.TokiSonkinNinyoGakuKbn = txtTokiSonkinNinyoGaku1.IsOverWrite
					rowB16x08.NYokukiKurikoshiGaku = HtsCommon.GetNValue(txtYokuKiKurikoshiGaku1)
					rowB16x08.YokukiKurikoshiGakuKbn = txtYokuKiKurikoshiGaku1.IsOverWrite
					rowB16x08.NZenkiShokyakuGaku = HtsCommon.GetNValue(txtZenkiShokyakuGaku1)
					rowB16x08.NZenkiShokyakuTsuki = HtsCommon.GetNValue(txtZenkiShokyakuTuki1)
			End Select
			' Rows are appended in loop order, so a row's position in the table matches its
			' MeisaiID. The rounding setting below relies on index 0 being the MeisaiID "0" row.
			ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.AddM_HtsB16x08Row(rowB16x08)
		Next

		' NRoundKbn is stored only on the first row. The count test always passes at this point,
		' because six rows were just added.
		If ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.Count > 0 Then
			' When nothing is selected, the first list entry's value is used as the default. As a
			' result, NRoundKbn is set whenever the combo box holds at least one item.
			If cboHasu.SelectedItem Is Nothing Then
				ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08(0).NRoundKbn = cboHasu.Items(0).Value
			Else
				ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08(0).NRoundKbn = cboHasu.SelectedItem.Value
			End If
		End If
	End Sub

#End Region

#Region "計算コントロール"
	''' <summary>
	''' B16x08 計算コントロールのロジック関数を呼び出します
	''' </summary>
	''' <remarks>計算コントロールのロジック関数を呼び出し、計算処理を行います</remarks>
	Private Sub CalcControlHtsB16x08()
		' 計算サービスゲートウェイインスタンスの生成
		Dim oGateway As New HtsB16x08CalcLogicGW()

		' 計算対象データセットの宣言
		Dim ds As New DataSet()

		'計算処理実行(計算処理は必ずServiceGateway経由で実施して下さい)
		ds = oGateway.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

		'計算実施後、計算結果を画面に反映
		Call HtsCommon.SetCalcData(ds, ShinkokushoInputData)

		' DataSetの解放
		ds.Dispose()
		' Only the local reference is dropped here. ShinkokushoInputData already holds the merged
		' results, but nothing in this method pushes them to the controls, so the caller must
		' refresh the screen if it needs to.
		ds = Nothing

		' サービスゲートウェイの解放
		oGateway = Nothing

	End Sub

	''' <summary>
	''' B16x08 計算別表のロジック関数を呼び出します
	''' </summary>
	''' <remarks>計算別表のロジック関数を呼び出し、計算処理を行います</remarks>
	Private Sub CalcBeppyoHtsB16x08()
		' 計算サービスゲートウェイインスタンスの生成
		Dim oGateway As New HtsB16x08CalcLogicGW()
		' 計算対象データセットの宣言
		Dim ds As New DataSet()

		' GetData runs before the conversion, so the DataSet sent to CalcBeppyo reflects
		' ShinkokushoInputData as GetData leaves it. SetData(False) runs after the merge so the
		' controls show the calculated values.
		Call GetData()
		'計算処理実行(計算処理は必ずServiceGateway経由で実施して下さい)
		ds = oGateway.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

		'計算実施後、計算結果を画面に反映
		Call HtsCommon.SetCalcData(ds, ShinkokushoInputData)

		'コントロール設定
		Call SetData(False)

		' DataSetの解放
		ds.Dispose()
		ds = Nothing

		' サービスゲートウェイの解放
		oGateway = Nothing

	End Sub

#End Region

#Region "エラーチェック関数"
	''' <summary>
	''' 年月日Fromと年月日Toの日付大小判定チェック
	''' </summary>
	''' <param name="txtDateFrom">判定する値(from)</param>
	''' <param name="txtDateTo">判定する値(to)</param>
	''' <returns>判定(true:エラー,false:正常)</returns>
	Private Function CheckFromToInputDate(ByVal txtDateFrom As JalnorexDateTimeEditor3, ByVal txtDateTo As JalnorexDateTimeEditor3) As Boolean
		' Returns True only on an error. The success path and the exception path both end without
		' a Return, so in those cases the function yields the Boolean default, False.
		Try
			' Both dates empty is accepted, and exactly one empty is an error. When both are
			' filled, it is an error only if To is strictly earlier than From, so equal dates
			' pass. Example: From filled and To empty goes to the error branch and returns True.
			If txtDateFrom.DBValue Is DBNull.Value Or txtDateTo.DBValue Is DBNull.Value = True Then
				If txtDateFrom.DBValue Is DBNull.Value And txtDateTo.DBValue Is DBNull.Value = True Then
					' 何もしない(正常である場合)
				Else
					' エラーメッセージ表示
					SetErrorDateTimeEditor(txtDateFrom, txtDateTo)
					Return True
				End If
			Else
				' Both values are known to be non-null here because of the outer test. The
				' ordering uses Value rather than DBValue.
				If (txtDateFrom.DBValue Is DBNull.Value = False) And (txtDateTo.DBValue Is DBNull.Value = False) And (txtDateTo.Value < txtDateFrom.Value) Then
					' エラーメッセージ表示
					SetErrorDateTimeEditor(txtDateFrom, txtDateTo)
					Return True
				End If
			End If
			' Reached for every accepted pair. It clears error marks left on these editors by an
			' earlier failed check.
			txtDateFrom.ClearError()
			txtDateTo.ClearError()
		Catch ex As Exception
			Dim msg As String = ex.Message
			' The exception text is shown through HtsCommon.GetErrorMessage. The function then
			' returns False, so the caller sees the same result as for a valid range.
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Function
	''' <summary>
	''' Marks both editors as in error, puts focus on the From editor and shows the message stored
	''' under the key "Hts_Err_Date". The remaining GetMessageInfo arguments are passed as empty
	''' strings.
	''' </summary>
	Private Sub SetErrorDateTimeEditor(ByVal txtDateFrom As JalnorexDateTimeEditor3, ByVal txtDateTo As JalnorexDateTimeEditor3)
		Dim infoData As MessageInfoData
		Dim logic As New FwkMessageInfoLogicGW
		' "入力された日付の範囲に誤りがあります。"メッセージを取得
		infoData = logic.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")
		' エラーコントロール設定
		txtDateFrom.SetError()
		txtDateTo.SetError()
		' Focus is set before the message is shown, so the From editor is the selected control
		' while the message is displayed.
		txtDateFrom.Select()
		' "入力された日付の範囲に誤りがあります。"メッセージ表示
		UIUtil.ShowErrorMessage(infoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		' The message text has already been passed to UIUtil.ShowErrorMessage, so both references
		' can be released here.
		infoData = Nothing
		logic = Nothing
	End Sub
#End Region

	''' <summary>
	''' 値がセットされている項目のファンクション[上書切替]を有効化します
	''' </summary>
	Private Sub EnabledFunctionResult()
		' The guard skips the update when no function-key control is attached to the form.
		' Otherwise F5 gets the overwrite-switch label and is enabled.
		If Not IsNothing(UclBaseFunction) Then
			Me.UclBaseFunction.F5KeyText = "上書切替"
			Me.UclBaseFunction.F5Enabled = True
		End If
	End Sub

	''' <summary>
	''' 値がセットされていない項目のファンクション[上書切替]を無効化します
	''' </summary>
	Private Sub DisabledFunctionResult()
		' Clearing the label together with disabling the key leaves F5 both blank and inactive.
		' The same guard as in the enabling routine applies.
		If Not IsNothing(UclBaseFunction) Then
			Me.UclBaseFunction.F5KeyText = ""
			Me.UclBaseFunction.F5Enabled = False
		End If
	End Sub


End Class

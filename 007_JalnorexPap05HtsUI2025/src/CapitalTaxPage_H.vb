' Fills the header, refund-account, preparer and tax-amount boxes of one prefecture's page of
' frmHtsC06 from the data held in ShinkokushoInputData. Nearly every SettxtX routine asks UIUtil
' for the control's result-text state. In the Result state it shows the saved value from the
' M_HtsC06 row chosen by nowToDoFuKen.editRow. Otherwise it shows a default from the client info,
' accounting-contact or basic-info tables, or from a helper. getTextState and
' SetResultTextStateChk turn a Boolean into that state and apply it, so a control's state must be
' set before its SettxtX routine runs for the intended source to be picked.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.FwkKomonsakiUtil
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase
#Region "メンバー"

#End Region

#Region "確定値の設定"

    ''' <summary>
    ''' The saved business type and the default from the first client info row both go through
    ''' CutMaxLength against the control's limit. This default and the others that read client info
    ''' row 0 need that table to hold at least one row, since the index is used without a count
    ''' check.
    ''' </summary>
    Private Sub SettxtHeadShumoku()
        If UIUtil.GetResultTextState(Me.txtHeadShumoku) = UIUtil.TextState.Result Then
            SetNValue(Me.txtHeadShumoku, CutMaxLength(ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NJigyoShumoku, txtHeadShumoku))
        Else
            SetNValue(Me.txtHeadShumoku, CutMaxLength(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku, Me.txtHeadShumoku))
        End If
    End Sub


    ''' <summary>
    ''' Both branches read from the same edit row: the saved branch reads NShitenAddress and the
    ''' other reads the address column linked from the business office. Neither value is trimmed to
    ''' the control's length.
    ''' </summary>
    Private Sub SettxtHeadAddress1()
        If UIUtil.GetResultTextState(Me.txtHeadAddress1) = UIUtil.TextState.Result Then
            SetNValue(Me.txtHeadAddress1, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NShitenAddress)
        Else
            SetNValue(Me.txtHeadAddress1, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NShitenAddressJigyosyoRendo)
        End If
    End Sub
    ''' <summary>
    ''' Same shape as the first address line, but for the head-office address, again with no
    ''' CutMaxLength trim on either branch.
    ''' </summary>
    Private Sub SettxtHeadAddress2()
		If UIUtil.GetResultTextState(Me.txtHeadAddress2) = UIUtil.TextState.Result Then
			SetNValue(Me.txtHeadAddress2, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHontenAddress)
		Else
			SetNValue(Me.txtHeadAddress2, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).HontenAddressJigyosyoRendo)
		End If
	End Sub
    ''' <summary>
    ''' The default reading comes from the client name furigana in client info row 0.
    ''' </summary>
    Private Sub SettxtHeadHojinFuri()
        If UIUtil.GetResultTextState(Me.txtHeadHojinFuri) = UIUtil.TextState.Result Then
            SetNValue(Me.txtHeadHojinFuri, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHojinFurigana)
        Else
            SetNValue(Me.txtHeadHojinFuri, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana)
        End If
	End Sub
    ''' <summary>
    ''' The default corporation name is the client name from client info row 0, passed through
    ''' untrimmed.
    ''' </summary>
    Private Sub SettxtHeadHojin()
        If UIUtil.GetResultTextState(Me.txtHeadHojin) = UIUtil.TextState.Result Then
            SetNValue(Me.txtHeadHojin, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHojinName)
        Else
            SetNValue(Me.txtHeadHojin, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
        End If
    End Sub
    ''' <summary>
    ''' Only the saved representative reading is trimmed with CutMaxLength; the default from client
    ''' info is passed through at full length.
    ''' </summary>
    Private Sub SettxtHeadDaiFuri()
        If UIUtil.GetResultTextState(Me.txtHeadDaiFuri) = UIUtil.TextState.Result Then
            SetNValue(Me.txtHeadDaiFuri, CutMaxLength(ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NDaihyoshaFurigana, txtHeadDaiFuri))
        Else
            SetNValue(Me.txtHeadDaiFuri, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
        End If
    End Sub
    ''' <summary>
    ''' Three-way choice: the saved value in the Result state, else the first accounting contact's
    ''' reading, else an empty string when that table has no rows. The empty string clears the box
    ''' instead of leaving text from an earlier page. The last ElseIf always holds when it is
    ''' reached, since Count is never negative.
    ''' </summary>
    Private Sub SettxtKeiriSekininshaFurigana()
		If UIUtil.GetResultTextState(Me.txtKeiriSekininshaFurigana) = UIUtil.TextState.Result Then
			SetNValue(Me.txtKeiriSekininshaFurigana, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKeiriSekininshaFurigana)
		ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
            SetNValue(Me.txtKeiriSekininshaFurigana, ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
		ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
			SetNValue(Me.txtKeiriSekininshaFurigana, "")
		End If
    End Sub
    ''' <summary>
    ''' Mirrors the furigana routine for the accountable person's name, including the clearing when
    ''' the contact table is empty.
    ''' </summary>
    Private Sub SettxtHeadKeiriName()
		If UIUtil.GetResultTextState(Me.txtHeadKeiriName) = UIUtil.TextState.Result Then
			SetNValue(Me.txtHeadKeiriName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKeiriSekininshaName)
		ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
			SetNValue(Me.txtHeadKeiriName, ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
		ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
			SetNValue(Me.txtHeadKeiriName, "")
		End If
    End Sub
    ''' <summary>
    ''' As with the reading, only the saved name is trimmed; the client info default goes in at full
    ''' length.
    ''' </summary>
    Private Sub SettxtHeadDaiName()
        If UIUtil.GetResultTextState(Me.txtHeadDaiName) = UIUtil.TextState.Result Then
            SetNValue(Me.txtHeadDaiName, CutMaxLength(ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NDaihyoshaName, txtHeadDaiName))
        Else
            SetNValue(Me.txtHeadDaiName, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
        End If
    End Sub
    ''' <summary>
    ''' When the control is not in the Result state and the basic info table is empty, no branch
    ''' runs and the box keeps whatever it held before.
    ''' </summary>
    Private Sub SettxtKampuKinyuBankName()
        If UIUtil.GetResultTextState(Me.txtKampuKinyuBankName) = UIUtil.TextState.Result Then
            SetNValue(Me.txtKampuKinyuBankName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuBankName)
        ElseIf ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
            SetNValue(Me.txtKampuKinyuBankName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
        End If
    End Sub


    ''' <summary>
    ''' Same rule as the bank name: the default comes from basic info row 0, or the box is left
    ''' unchanged when that table is empty.
    ''' </summary>
    Private Sub SettxtKampuKinyuShitenName()
        If UIUtil.GetResultTextState(Me.txtKampuKinyuShitenName) = UIUtil.TextState.Result Then
            SetNValue(Me.txtKampuKinyuShitenName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuShitenName)
        ElseIf ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
            SetNValue(Me.txtKampuKinyuShitenName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
        End If
    End Sub


    ''' <summary>
    ''' The deposit type follows the same fallback and no-change rule.
    ''' </summary>
    Private Sub SettxtKampuKinyuYokinName()
        If UIUtil.GetResultTextState(Me.txtKampuKinyuYokinName) = UIUtil.TextState.Result Then
            SetNValue(Me.txtKampuKinyuYokinName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuYokinName)
        ElseIf ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
            SetNValue(Me.txtKampuKinyuYokinName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName)
        End If
    End Sub


    ''' <summary>
    ''' The account number follows the same fallback and no-change rule.
    ''' </summary>
    Private Sub SettxtKampuKinyuKozaNumber()
        If UIUtil.GetResultTextState(Me.txtKampuKinyuKozaNumber) = UIUtil.TextState.Result Then
            SetNValue(Me.txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuKozaNumber)
        ElseIf ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
            SetNValue(Me.txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
        End If
    End Sub


    ''' <summary>
    ''' The default office name comes from GetKomonsakiJimushoName with the current UserContext
    ''' rather than from a table row.
    ''' </summary>
    Private Sub SettxtJimushoName()
        If UIUtil.GetResultTextState(Me.txtJimushoName) = UIUtil.TextState.Result Then
            SetNValue(Me.txtJimushoName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHtsJimushoName)
        Else
            SetNValue(Me.txtJimushoName, GetKomonsakiJimushoName(Me.UserContext))
        End If
    End Sub
    ''' <summary>
    ''' The default tax accountant name likewise comes from GetKomonsakiZeirishiName with
    ''' UserContext.
    ''' </summary>
    Private Sub SettxtZeirishiName()
		If UIUtil.GetResultTextState(Me.txtZeirishiName) = UIUtil.TextState.Result Then
			SetNValue(Me.txtZeirishiName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKanyoZeirishiName)
		Else
			SetNValue(Me.txtZeirishiName, GetKomonsakiZeirishiName(Me.UserContext))
		End If
    End Sub
    ''' <summary>
    ''' Both branches read NKintowariNenKintowariGaku from the edit row, so the state does not
    ''' change the amount shown. The same holds for each amount routine below through
    ''' SettxtZeigaku52.
    ''' </summary>
    Private Sub SettxtKingaku18a()
        If UIUtil.GetResultTextState(Me.txtKingaku18a) = UIUtil.TextState.Result Then
            SetNValue(Me.txtKingaku18a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        Else
            SetNValue(Me.txtKingaku18a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        End If
    End Sub
    ''' <summary>
    ''' Both branches show NNofuDofukenminZei.
    ''' </summary>
    Private Sub SettxtKingaku21()
        If UIUtil.GetResultTextState(Me.txtKingaku21) = UIUtil.TextState.Result Then
            SetNValue(Me.txtKingaku21, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuDofukenminZei)
        Else
            SetNValue(Me.txtKingaku21, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuDofukenminZei)
        End If
    End Sub
	Private Sub SettxtKanpuchukanNofuGaku()
		If UIUtil.GetResultTextState(Me.txtKanpuchukanNofuGaku) = UIUtil.TextState.Result then
			SetNValue(Me.txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)
		Else
			SetNValue(Me.txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)
		End If
	End Sub

	''' <summary>
	''' Both branches show the confirmed business-tax amount NKakuteiToukiJigyoZeiGaku.
	''' </summary>
	Private Sub SettxtZeigaku47a()
		If UIUtil.GetResultTextState(Me.txtZeigaku47a) = UIUtil.TextState.Result then
			SetNValue(Me.txtZeigaku47a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)
		Else
			SetNValue(Me.txtZeigaku47a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)
		End If
	End Sub
	''' <summary>
	''' Both branches show NKakuteiToukiJigyoZeiChukanGaku.
	''' </summary>
	Private Sub SettxtZeigaku47b()
		If UIUtil.GetResultTextState(Me.txtZeigaku47b) = UIUtil.TextState.Result then
			SetNValue(Me.txtZeigaku47b, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)
		Else
			SetNValue(Me.txtZeigaku47b, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)
		End If
	End Sub
    Private Sub SettxtZeigaku50()
		If UIUtil.GetResultTextState(Me.txtZeigaku50) = UIUtil.TextState.Result then
			SetNValue(Me.txtZeigaku50, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShotokuwariGaku)
		Else
			SetNValue(Me.txtZeigaku50, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShotokuwariGaku)
		End If
    End Sub
	Private Sub SettxtZeigaku51()
		If UIUtil.GetResultTextState(Me.txtZeigaku51) = UIUtil.TextState.Result then
			SetNValue(Me.txtZeigaku51, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiFukakachiGaku)
		Else
			SetNValue(Me.txtZeigaku51, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiFukakachiGaku)
		End If
	End Sub
	Private Sub SettxtZeigaku52()
		If UIUtil.GetResultTextState(Me.txtZeigaku52) = UIUtil.TextState.Result then
			SetNValue(Me.txtZeigaku52, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShihonGaku)
		Else
			SetNValue(Me.txtZeigaku52, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShihonGaku)
		End If
	End Sub
	''' <summary>
	''' Reads the current state first and calls SetResultTextState only when it differs from the
	''' state mapped from setKbn. For example, setKbn True on a control already in Result leaves it
	''' untouched.
	''' </summary>
	Private Sub SetResultTextStateChk(ByVal ResultText As Control, ByVal setKbn As Boolean)
		If UIUtil.GetResultTextState(ResultText) <> getTextState(setKbn) Then
			UIUtil.SetResultTextState(ResultText, getTextState(setKbn))
		End If
	End Sub
	''' <summary>
	''' The Result branch builds the number from the three stored parts. The other branch copies the
	''' office telephone and writes its parts back into the edit row, so this call changes the data
	''' and not only the display.
	''' </summary>
	Private Sub SettxtHeadTel()
		If UIUtil.GetResultTextState(Me.txtHeadTel) = UIUtil.TextState.Result Then
			Dim row As HtsC06Data.M_HtsC06Row
			row = ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow)

			Dim tel As String = ""
			' The parts are joined when at least one is present: "03", "1234", "5678" give
			' "03-1234-5678", which FormatTel then formats for display. When all three are null
			' the box gets DBNull.
			If Not row.IsTelShigaiNull OrElse Not row.IsTelShinaiNull OrElse Not row.IsTelBangoNull Then
				tel = row.TelShigai & "-" & row.TelShinai & "-" & row.TelBango
				SetNValue(Me.txtHeadTel, FormatTel(tel))
			Else
				Me.txtHeadTel.DBValue = DBNull.Value
			End If

		Else
			' Needs a non-null, non-empty office number; otherwise the box is set to DBNull and
			' the edit row is not touched.
			If Not IsDBNull(Me.nowjigyosyo.tel) AndAlso Me.nowjigyosyo.tel.Length <> 0 Then
				SetNValue(Me.txtHeadTel, Me.nowjigyosyo.tel)
				' "03-1234-5678" splits into three parts that fill NTelShigai, NTelShinai and
				' NTelBango. "0312345678" has no hyphen, so only NTelShigai is set and the other
				' two keep their earlier values. Each part goes through GetBlankString.
				Dim ss = Me.nowjigyosyo.tel.Split("-"c)
				If ss.Length > 0 Then ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NTelShigai = GetBlankString(ss(0))
				If ss.Length > 1 Then ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NTelShinai = GetBlankString(ss(1))
				If ss.Length > 2 Then ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NTelBango = GetBlankString(ss(2))
			Else
				Me.txtHeadTel.DBValue = DBNull.Value
			End If
		End If
	End Sub
	''' <summary>
	''' The Result branch shows the stored KanyoZeirishiTel as is. The other branch shows the
	''' client's preparer telephone and copies it into the edit row, or sets the box to DBNull when
	''' that value is null.
	''' </summary>
	Private Sub SettxtZeirishiTel()
		If UIUtil.GetResultTextState(Me.txtZeirishiTel) = UIUtil.TextState.Result Then
			Dim row As HtsC06Data.M_HtsC06Row
			row = ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow)
			SetNValue(Me.txtZeirishiTel, row.KanyoZeirishiTel)
		Else
			Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
			row = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
			If Not row.IsKanyoZeirishiTelNull Then
				SetNValue(Me.txtZeirishiTel, row.NKanyoZeirishiTel)
				ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).KanyoZeirishiTel = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KanyoZeirishiTel
			Else
				Me.txtZeirishiTel.DBValue = DBNull.Value
			End If
		End If
	End Sub

	''' <summary>
	''' Maps True to Result and False to Nomal; SetResultTextStateChk uses it for both the
	''' comparison and the assignment.
	''' </summary>
	Private Function getTextState(ByVal setKbn As Boolean) As UIUtil.TextState
		If setKbn Then
			Return UIUtil.TextState.Result
		Else
			Return UIUtil.TextState.Nomal
		End If
	End Function

	''' <summary>
	''' Runs only when the client info table has rows. The fiscal-year bounds come from
	''' UserContext.Komonsaki, not from the row; the row supplies only the blue-return flag.
	''' </summary>
	Private Sub SetDataKomonsakiInfo()
		If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count > 0 Then
			Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
			row = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
			SetNValue(Me.txtJigyoNendoFr, Me.UserContext.Komonsaki.FromJigyoNendo)
			SetNValue(Me.txtJigyoNendoTo, Me.UserContext.Komonsaki.ToJigyoNendo)
			' True shows "青色" and False shows "その他".
			If row.AoiroShinkokuKbn Then
				SetNValue(Me.txtHojinShinkokuShurui, "青色")
			Else
				SetNValue(Me.txtHojinShinkokuShurui, "その他")
			End If
			row = Nothing
		End If
	End Sub

#End Region

End Class

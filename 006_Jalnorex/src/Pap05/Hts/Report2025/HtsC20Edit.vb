' Prints one local tax return form for each row of the company detail table by writing text and
' circle marks into named report fields. OutputEdit first calls EditDataSet, which merges the
' tables carried by the output info into typed datasets and adds a placeholder row to most tables
' that arrive empty, so the rest of the code can read row 0 without checking. For each detail row
' it then optionally opens a form, calls PositionSetting and fills every field in EditDataSetC20.
' The print-item settings are fetched once and cached. Three print flags derived from them stay on
' the instance across rows. Shift_JIS byte counts decide which of two field variants receives long
' text.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Namespace Pap05.Hts.Report2025

	''' <summary>
	''' HtsC20Editクラス
	''' </summary>
	''' <remarks></remarks>
	<ClassVersionAttribute("11.4.1")> _
	Public Class HtsC20Edit
		Inherits EditBase

		''' <summary>クラス名</summary>
		Private Const ClassName As String = "HtsC20Edit"

		''' <summary>
		''' Each detail row of this table produces one printed form. EditDataSetC20 reads it by the
		''' outputRow index that OutputEdit passes in.
		''' </summary>
		Private htsC20Meisai As New HtsC20MeisaiData			'HTS会社別明細データ
		Private common As New CmmKomonsakiInfoData				'顧問先情報
		Private htsBasic As New HtsBasicInfoData				'HTS基本情報
		Private htsChihoBasicInfo As New HtsChihoBasicInfoData	'HTS地方版固有情報
		Private htsJigyoshoInfo As New HtsJigyoshoInfoData		'HTS事業所固有情報
		Private cmmKomonsakiKeiriTantosha As New CmmKomonsakiKeiriTantoshaData	'顧問先経理担当者
		Private htsC20JigyoshoMeisai As New HtsC20JigyoshoMeisaiData			'HTSC20事業所明細
		Private htsB010Common As New HtsB010CommonData							'HTS税率(共通)マスタ
		Private htsB05x01 As New HtsB05x01Data			'HTS資本金(B05-1)
		Private cmmJimushoInfo As New CmmJimushoInfoData
		''' <summary>
		''' The three flags below start True. EditDataSetC20 may set them to False from the
		''' print-item settings, and nothing sets them back to True, so a cleared flag stays cleared
		''' for every later row handled by this instance.
		''' </summary>
		Private kanyozeirishikbn As Boolean = True	'関与税理士
		Private kanyozeirishiTelkbn As Boolean = True	'関与税理士電話番号
		Private printJimushoName As Boolean = True	'事務所名
		''' <summary>
		''' Cached print-item settings, loaded on the first call to EditDataSetC20 and reused for
		''' every later row and call on the same instance.
		''' </summary>
		Private printItemResult As PrintItemSettingResultData = Nothing

		''' <summary>
		''' データセットとテーブルアダプタのマージ処理
		''' </summary>
		''' <param name="Report">レポートオブジェクト</param>
		''' <param name="info">出力情報</param>
		''' <remarks></remarks>
		Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

			'出力に必要なデータを取得しデータセットに格納
			Me.common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
			' Each dataset is filled by merging the table of the same name from info.Data. The
			' checks that follow add a row only to tables that are still empty after the merge.
			Me.htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
			Me.htsC20Meisai.Merge(info.Data.Tables("M_HtsC20Meisai"))
			Me.htsChihoBasicInfo.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
			Me.htsJigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
			Me.cmmKomonsakiKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha"))
			Me.htsC20JigyoshoMeisai.Merge(info.Data.Tables("M_HtsC20JigyoshoMeisai"))
			Me.htsB010Common.Merge(info.Data.Tables("M_HtsB010Common"))
			Me.htsB05x01.Merge(info.Data.Tables("M_HtsB05x01"))
			Me.cmmJimushoInfo.Merge(info.Data.Tables("M_CmmJimushoInfo"))
			' A placeholder row holds only the office and client IDs from the user context. It
			' exists so that the unguarded M_…(0) lookups in EditDataSetC20 find a row instead of
			' failing on an empty table.
			If common.M_CmmKomonsakiInfo.Count = 0 Then
				Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
			End If

			If htsBasic.M_HtsBasicInfo.Count = 0 Then
				Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
			End If

			' The placeholder detail row gets ShikuchosonCode "0". It guarantees at least one pass
			' of the per-row loop in OutputEdit, so one form is still printed when no detail data
			' was supplied.
			If htsC20Meisai.M_HtsC20Meisai.Count = 0 Then
				Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow = htsC20Meisai.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				row.ShikuchosonCode = "0"
				htsC20Meisai.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(row)
			End If

			If htsChihoBasicInfo.M_HtsChihoBasicInfo.Count = 0 Then
				Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChihoBasicInfo.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
				'行を追加
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				htsChihoBasicInfo.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
			End If


			' This placeholder also sets JigyoshoNumber to 0, besides the two IDs.
			If htsJigyoshoInfo.M_HtsJigyoshoInfo.Count = 0 Then
				Dim row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = htsJigyoshoInfo.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
				'行を追加
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				row.JigyoshoNumber = 0
				htsJigyoshoInfo.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(row)
			End If

			' The placeholder office-detail row carries ShikuchosonCode "0", the same code as the
			' placeholder detail row. When both tables arrive empty, the district loop at the end
			' of EditDataSetC20 therefore matches this row and fills slot 01.
			If htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Count = 0 Then
				Dim row As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow = htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
				'行を追加
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				row.ShikuchosonCode = "0"
				row.MeisaiID = 0
				htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.AddM_HtsC20JigyoshoMeisaiRow(row)
			End If

			' No placeholder is added for the accounting-contact, capital (B05-1) or office-info
			' tables. EditDataSetC20 guards its reads of the first two with row counts.
			If htsB010Common.M_HtsB010Common.Count = 0 Then
				Dim row As HtsB010CommonData.M_HtsB010CommonRow = htsB010Common.M_HtsB010Common.NewM_HtsB010CommonRow
				'行を追加
				row.JimushoID = MyBase.UserContext.JimushoID
				row.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
				htsB010Common.M_HtsB010Common.AddM_HtsB010CommonRow(row)
			End If

		End Sub

		''' <summary>
		''' ファイルの作成
		''' </summary>
		''' <param name="outputRow"></param>
		''' <param name="report">レポートオブジェクト</param>
		''' <param name="info">出力情報</param>
		''' <remarks></remarks>
		Private Sub EditDataSetC20(ByVal outputRow As Integer, ByVal report As EngineBase, ByVal info As OutputInfoItem)

			' EqualFlg becomes True when the linked head-office and branch addresses match. In
			' that case the separate head-office label and address are suppressed.
			Dim EqualFlg As Boolean = False			'本社・支社 = （等しい）
			Dim hasArai As Boolean = True
			Dim Teishutsucreate As String			'提出日作成
			' rowcount selects the address field variant: 0 for the normal field, 1 for the "-2"
			' field.
			Dim rowcount As Integer					'所在地の出力段
			Dim wrTelKanho As String
			Dim rptHolder As HtsReportDataHolderData
			Dim GengoTeishutsu As String = "(本社)"
			' Shift_JIS byte counts drive every column choice below. A full-width character counts
			' as 2 bytes and a half-width ASCII character as 1.
			Dim enc As Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
			Dim ShikuchosonCode_bf As String
			Dim TodofukenName_bf As String
			Dim JimushoName As String
			Dim ZeirishiName As String
			Dim WrTelChiho As String
			Dim strfurigana As String
			Dim strdaihyoname_kana As String
			Dim strdaihyoname As String
			Dim strkeiristName_kana As String
			Dim strKeiriName As String
			Dim kihoflg As Boolean

			' The settings for print item "HtsChihoC20" are requested from the gateway only when
			' the field is still Nothing. Later rows reuse the cached result.
			If Me.printItemResult Is Nothing Then
				Dim printItemList As New ArrayList
				Dim gw As New FwkPrintItemSettingLogicGW
				printItemList.Add("HtsChihoC20")

				Me.printItemResult = gw.GetPrintItemSetting(MyBase.UserContext, printItemList)

			End If

			' Customize is optional. When it is Nothing, the submission date is not written and
			' the three print flags keep their current values.
			If IsNothing(info.Customize) = False Then

				rptHolder = DirectCast(info.Customize, HtsReportDataHolderData)

				'提出日作成
				If String.IsNullOrEmpty(rptHolder.TeishutsuEra) = False Then
					' An era entered in the holder wins. An empty or null era falls back to
					' HtsReportCommon's default.
					Teishutsucreate = rptHolder.TeishutsuEra
				Else
					Teishutsucreate = HtsReportCommon.GetDefaultTeishutsuEra()
				End If
				report.Text("WA-B000-000-TGG", Teishutsucreate)

				' Year 1 prints "元" instead of a number. Other years are right-aligned in two
				' characters, so year 5 prints as " 5".
				If rptHolder.TeishutsuYear = 1 Then
					report.Text("WA-B000-000-TYY", "元")
				Else
					report.Text("WA-B000-000-TYY", RSet(Format(rptHolder.TeishutsuYear, "##"), 2))
				End If
				report.Text("WA-B000-000-TMM", RSet(Format(rptHolder.TeishutsuMonth, "##"), 2))
				report.Text("WA-B000-000-TDD", RSet(Format(rptHolder.TeishutsuDay, "##"), 2))

				' The print flags are evaluated only when PrintKbn is True. hasArai is set False
				' for both control-copy kinds and is passed as the third argument to every
				' PrintUmu query.
				If rptHolder.PrintKbn = True Then
					If info.ReportSyurui = ReportSyurui.Control OrElse info.ReportSyurui = ReportSyurui.ControlJimusho Then
						'控用・控用（事務所）の場合
						hasArai = False
					End If

					'税理士所属機関名等の出力有無
					If Not Me.printItemResult.PrintUmu(ClassName, "KanyoZeirishi", hasArai) Then
						' When PrintUmu returns False, the flag is cleared permanently for this
						' instance, as noted on the field.
						kanyozeirishikbn = False
					End If
					If Not Me.printItemResult.PrintUmu(ClassName, "KanyoZeirishiTel", hasArai) Then
						kanyozeirishiTelkbn = False
					End If
					If Not Me.printItemResult.PrintUmu(ClassName, "JimushoName", hasArai) Then
						printJimushoName = False
					End If
				End If
			End If

			' Only these four report kinds write a usage label. Any other kind, such as Uransyo,
			' leaves WR-YOUTO untouched.
			Select Case info.ReportSyurui
				Case ReportSyurui.Control
					report.Text("WR-YOUTO", "控用")
				Case ReportSyurui.ControlJimusho
					report.Text("WR-YOUTO", "事務所控用")
				Case ReportSyurui.Syayouyou
					report.Text("WR-YOUTO", "提出用写")
				Case ReportSyurui.Teishutsuyou
					report.Text("WR-YOUTO", "提出用")
			End Select

			' outputRow always lies within the table's bounds, because OutputEdit loops from 0 to
			' Count - 1.
			With Me.htsC20Meisai.M_HtsC20Meisai(outputRow)

				'本社・支店住所のバイト数で出力段を判定
				Dim shitenbyte As Integer = enc.GetByteCount(.ShitenAddress)
				' The larger of the two byte counts decides the layout, so both addresses share
				' one field variant. For example, a head-office address of 30 bytes and a branch
				' address of 46 bytes give 46, which sets rowcount to 1.
				If shitenbyte < enc.GetByteCount(.HontenAddress) Then
					shitenbyte = enc.GetByteCount(.HontenAddress)
				End If

				Select Case shitenbyte
					Case Is <= 40
						rowcount = 0
					Case Is >= 41
						rowcount = 1
				End Select

				' The comparison uses the linked (Rendo) address columns. The fields printed below
				' use the non-linked ShitenAddress and HontenAddress.
				If .HontenAddressJigyosyoRendo = .ShitenAddressJigyosyoRendo Then
					EqualFlg = True
				Else
					EqualFlg = False
				End If

				' The municipality code is saved so the office-detail loop at the end of the
				' method can match rows against this form's municipality.
				ShikuchosonCode_bf = .ShikuchosonCode
				TodofukenName_bf = .TodofukenName

				report.Text("WA-C200-000-Z-SEIRI-BAN", .SeiriNumber)
				report.Text("WA-C200-000-Z-ZIMUSYO", .JimushoCode)
				report.Text("WA-C200-000-Z-HOZIN-BAN", .HojinNumber)
				report.Text("WA-C200-000-Z-SHINKOKU", .ShinkokuKbn)

				report.Text("WA-C200-000-ZEI-MEI", .TeishutsusakiName)

				'本社
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" Then
					Select Case rowcount
						Case 0
							report.Text("WA-C000-001-SYOZAICHI", .ShitenAddress)
						Case 1
							report.Text("WA-C000-001-SYOZAICHI-2", .ShitenAddress)
					End Select
				End If
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" AndAlso EqualFlg = False Then
					report.Text("WR-HONSYA", GengoTeishutsu)
				End If

				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" AndAlso EqualFlg = False Then
					Select Case rowcount
						Case 0
							report.Text("WA-C000-000-HONSYA-ADR", .HontenAddress)
						Case 1
							report.Text("WA-C000-000-HONSYA-ADR-2", .HontenAddress)
					End Select
				End If

				' For fiscal years starting on or after the cutoff, with AddressOutputKbn "0", the
				' tax-payment address is the joined Address1 and Address2 of the client. If
				' HojinNozeichiAddress2Kbn is True, the separate address from the local basic info
				' is used.
				If DateValue("2025/04/01") <= MyBase.UserContext.Komonsaki.FromJigyoNendo _
					AndAlso htsChihoBasicInfo.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
					If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).HojinNozeichiAddress2Kbn = False Then
						report.Text("HojinNozeichiAddress", common.M_CmmKomonsakiInfo(0).Address1 & common.M_CmmKomonsakiInfo(0).Address2)
					Else
						report.Text("HojinNozeichiAddress", htsChihoBasicInfo.M_HtsChihoBasicInfo(0).HojinNozeichiAddress2)
					End If
				End If

				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" Then
					' NozeichiTelKbn False takes the linked phone columns and True takes the
					' manually entered ones. A number prints only when all three parts pass the
					' length test: area part of 2 or more characters, exchange part of 1 or more,
					' subscriber part of 4 or more.
					If .NozeichiTelKbn = False Then
						'納税地電話が連動の場合
						If 1 < .NozeichiTelShigaiRendo.Length AndAlso _
							0 < .NozeichiTelShinaiRendo.Length AndAlso _
							3 < .NozeichiTelBangoRendo.Length Then
							WrTelChiho = .NozeichiTelShigaiRendo & "-" & .NozeichiTelShinaiRendo & "-" & .NozeichiTelBangoRendo
							report.Text("WR-TEL-02", WrTelChiho)
						End If
					Else
						If 1 < .NozeichiTelShigai.Length AndAlso _
							0 < .NozeichiTelShinai.Length AndAlso _
							3 < .NozeichiTelBango.Length Then
							WrTelChiho = .NozeichiTelShigai & "-" & .NozeichiTelShinai & "-" & .NozeichiTelBango
							report.Text("WR-TEL-02", WrTelChiho)
						End If
					End If
				End If

				' Each ...Kbn flag on the detail row follows the same rule: False takes the value
				' linked from the client record and True takes the value entered on this row. The
				' reading is widened and then converted to hiragana, so half-width katakana become
				' full-width hiragana.
				If .HojinFuriganaKbn = False Then
					strfurigana = StrConv(common.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana, VbStrConv.Wide, 0)
					strfurigana = StrConv(strfurigana, VbStrConv.Hiragana, 0)
				Else
					strfurigana = StrConv(.HojinFurigana, VbStrConv.Wide, 0)
					strfurigana = StrConv(strfurigana, VbStrConv.Hiragana, 0)
				End If
				report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", strfurigana)

				If .HojinNameKbn = False Then
					report.Text("WA-B000-000-H-MEI", common.M_CmmKomonsakiInfo(0).KomonsakiName)
				Else
					report.Text("WA-B000-000-H-MEI", .HojinName)
				End If

				If .DaihyoshaFuriganaKbn = False Then
					strdaihyoname_kana = StrConv(common.M_CmmKomonsakiInfo(0).DaihyoshaNameFurigana, VbStrConv.Wide, 0)
					strdaihyoname_kana = StrConv(strdaihyoname_kana, VbStrConv.Hiragana, 0)
				Else
					strdaihyoname_kana = StrConv(.DaihyoshaFurigana, VbStrConv.Wide, 0)
					strdaihyoname_kana = StrConv(strdaihyoname_kana, VbStrConv.Hiragana, 0)
				End If
				' The representative's name stays empty when DaihyoshaNameOutputKbn is "0". The
				' reading is still printed in that case.
				strdaihyoname = ""
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn <> "0" Then
					If .DaihyoshaNameKbn = False Then
						strdaihyoname = common.M_CmmKomonsakiInfo(0).DaihyoshaName
					Else
						strdaihyoname = .DaihyoshaName
					End If
				End If

				'文字数に応じて出力欄を切り替える
				If enc.GetByteCount(RTrim(strdaihyoname_kana)) <= 36 AndAlso enc.GetByteCount(RTrim(strdaihyoname)) <= 18 Then
					report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", strdaihyoname_kana)
				Else
					report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", strdaihyoname_kana)
				End If

				If strdaihyoname <> "" Then
					If enc.GetByteCount(RTrim(strdaihyoname_kana)) <= 36 AndAlso enc.GetByteCount(RTrim(strdaihyoname)) <= 18 Then
						report.Text("WA-B000-000-DC-SHIMEI", strdaihyoname)
					Else
						report.Text("WA-B000-000-DC-SHIMEI-S", strdaihyoname)
					End If

				End If

				If .JigyoShumokuKbn = False Then
					report.Text("WA-B000-000-GYOSYU", common.M_CmmKomonsakiInfo(0).JigyoShumoku)
				Else
					report.Text("WA-B000-000-GYOSYU", .JigyoShumoku)
				End If

				strkeiristName_kana = ""

				' Priority order for the reading: the reading entered on the row, then the first
				' accounting-contact row if that table has one, otherwise empty. Here one StrConv
				' call applies the widening and hiragana conversion together.
				If .KeiriSekininshaFuriganaKbn = True Then
					'フリガナが入力されている場合はそれを出力
					strkeiristName_kana = StrConv(.KeiriSekininshaFurigana, VbStrConv.Wide Or VbStrConv.Hiragana, 0)
				ElseIf 0 < cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count Then
					'経理担当者のフリガナを出力
					strkeiristName_kana = StrConv(cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana, VbStrConv.Wide Or VbStrConv.Hiragana, 0)
				End If

				' Priority order for the name: suppressed when KeiriSekininshaOutputKbn is "0",
				' then the name entered on the row, then the first accounting-contact name. It
				' stays empty when none of these applies.
				Dim KeiriTantoshaKanaShimeiKbn As Boolean = .KeiriSekininshaNameKbn
				strKeiriName = ""

				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn = "0" Then
					'表記区分が"非表記"の場合は出力しない
					strKeiriName = ""
				ElseIf KeiriTantoshaKanaShimeiKbn = True Then
					strKeiriName = .KeiriSekininshaName
				ElseIf 0 < cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count Then
					'経理担当者の氏名を出力
					strKeiriName = cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
				End If

				'文字数に応じて出力欄を切り替える
				If strkeiristName_kana <> "" Then
					' The limits and the paired switch to "-S" are the same as for the
					' representative. Each field is written only when its own value is non-empty.
					If enc.GetByteCount(RTrim(strkeiristName_kana)) <= 36 AndAlso enc.GetByteCount(RTrim(strKeiriName)) <= 18 Then
						report.Text("KeiriSekininshaFurigana", strkeiristName_kana)
					Else
						report.Text("KeiriSekininshaFurigana-S", strkeiristName_kana)
					End If
				End If

				If strKeiriName <> "" Then
					If enc.GetByteCount(RTrim(strkeiristName_kana)) <= 36 AndAlso enc.GetByteCount(RTrim(strKeiriName)) <= 18 Then
						report.Text("WA-B000-000-C-KEIRI", strKeiriName)
					Else
						report.Text("WA-B000-000-C-KEIRI-S", strKeiriName)
					End If
				End If

				report.Text("WA-C200-000-KAZEI-06", HtsReportCommon.NRSetFormat(.KazeiStandardHojinZei, "########000", 13, True))

				' The condition reduces to ShichosonBunkatukbn being "1" or the Multi flag being
				' True. In that case the amount, rate and tax go to the "-07" fields, otherwise to
				' the "-06" fields. A rate of 0 prints as an empty string rather than a formatted
				' zero.
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn = "1" OrElse _
					(htsChihoBasicInfo.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn <> "1" AndAlso .KazeiStandardHojinZeiwariGakuMultiKbn = True) Then
					report.Text("WA-C200-000-KAZEI-07", HtsReportCommon.NRSetFormat(.KazeiStandardHojinZeiMulti, "########000", 13, True))
					If .KazeiStandardHojinZeiritsuMulti = 0 Then
						report.Text("WA-C200-000-RITU-07", "")
					Else
						report.Text("WA-C200-000-RITU-07", HtsReportCommon.NRSetFormat(.KazeiStandardHojinZeiritsuMulti, "#0.000", 6, False))
					End If

					report.Text("WA-C200-000-ZEI-07", HtsReportCommon.NRSetFormat(.NKazeiStandardHojinZeiwariGakuMulti, "###########", 13, True))
				Else
					If .KazeiStandardHojinZeiritsu = 0 Then
						report.Text("WA-C200-000-RITU-06", "")
					Else
						report.Text("WA-C200-000-RITU-06", HtsReportCommon.NRSetFormat(.KazeiStandardHojinZeiritsu, "#0.000", 6, False))
					End If



					report.Text("WA-C200-000-06", HtsReportCommon.NRSetFormat(.NKazeiStandardHojinZeiwariGaku, "###########", 13, True))
				End If

				report.Text("ShichosonTokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(.NShichosonTokuteiKifuKojoGaku, "###########", 13, True))
				report.Text("ForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(.NForeignShotokuKojoGaku, "###########", 13, True))	'外国所得税控除額
				report.Text("WA-C200-000-08", HtsReportCommon.NRSetFormat(.NForeignHojinKojoGaku, "###########", 13, True))	'外国法人税額等の控除額
				report.Text("WA-C200-000-09", HtsReportCommon.NRSetFormat(.NKasoKeiriHojinZeiwariKojoGaku, "###########", 13, True))	 '仮装経理に基づく控除税額

				report.Text("WA-C200-000-10", HtsReportCommon.NRSetFormat(.SashihikiHojinZeiwariGaku, "#########00", 13, True))					'差引法人税額
				'中間申告の場合は内書きに出力
				If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "2" Then
					report.Text("WA-C200-000-11-U", HtsReportCommon.NRSetFormat(.NKakuteiToukiHojinZeiwariGakuUchi, "#########00", 13, True))
				Else
					report.Text("WA-C200-000-11-U", HtsReportCommon.NRSetFormat(.NKakuteiToukiHojinZeiwariGaku, "#########00", 13, True))
				End If

				report.Text("WA-C200-000-12", HtsReportCommon.NRSetFormat(.NSozeiJoyakuHojinKojoGaku, "###########", 13, True))					'租税条約の実施に係る法人税額の控除額
				report.Text("WA-C200-000-13", HtsReportCommon.NRSetFormat(.NofuHojinZeiwariGaku, "#########00", 13, True))				'法人税割額の納付額
				' Months with an office and the per-capita amount use narrower widths (2 and 16)
				' than the 13-character amount fields around them.
				report.Text("WA-C200-000-TUKI-14", HtsReportCommon.NRSetFormat(.NKintoJimushoShoyuTsuki, "##", 2, False))	'事務所を有していた月数
				report.Text("WA-C200-000-KIN-15", HtsReportCommon.NRSetFormat(.NKintoGaku, "##,###,###,###", 16, True))
				report.Text("WA-C200-000-15", HtsReportCommon.NRSetFormat(.KintoTsukiwariGaku, "#########00", 13, True))			'均等割額の月割額

				'中間申告の場合は内書きに出力
				If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "2" Then
					report.Text("WA-C200-000-16-U", HtsReportCommon.NRSetFormat(.NKintoKakuteiToukiHojinZeiwariGakuUchi, "#########00", 13, True))
				Else
					report.Text("WA-C200-000-16-U", HtsReportCommon.NRSetFormat(.NKintoKakuteiToukiHojinZeiwariGaku, "#########00", 13, True))
				End If
				report.Text("WA-C200-000-17", HtsReportCommon.NRSetFormat(.KintoNofuHojinZeiwariGaku, "#########00", 13, True))
				report.Text("WA-C200-000-18", HtsReportCommon.NRSetFormat(.NofuShichosonZei, "#########00", 13, True))
				report.Text("WA-C200-000-19", HtsReportCommon.NRSetFormat(.NNofuShichosonMikomiZei, "###########", 13, True))
				report.Text("WA-C200-000-20", HtsReportCommon.NRSetFormat(.NSashihikiiShichosonZei, "###########", 13, True))


				'事業所名称・所在地は文字数に応じて出力欄を切り替える
				If Not .JigyoshoName1Kbn Then
					' Office names up to 24 bytes go to the MEISYO field and longer ones to
					' MEISYO2. Addresses use a 40-byte limit, SYOZAI versus SYOZAI2. Slots (01)
					' and (02) each follow their own Kbn flag for linked versus entered values.
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoName1JigyosyoRendo) <= 24 Then
						report.Text("WA-C200-000-S-MEISYO(01)", .JigyoshoName1JigyosyoRendo)
					Else
						report.Text("WA-C200-000-S-MEISYO2(01)", .JigyoshoName1JigyosyoRendo)
					End If
				Else
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoName1) <= 24 Then
						report.Text("WA-C200-000-S-MEISYO(01)", .JigyoshoName1)
					Else
						report.Text("WA-C200-000-S-MEISYO2(01)", .JigyoshoName1)
					End If
				End If
				If Not .JigyoshoAddress1Kbn Then
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoAddress1JigyosyoRendo) <= 40 Then
						report.Text("WA-C200-000-S-SYOZAI(01)", .JigyoshoAddress1JigyosyoRendo)
					Else
						report.Text("WA-C200-000-S-SYOZAI2(01)", .JigyoshoAddress1JigyosyoRendo)
					End If
				Else
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoAddress1) <= 40 Then
						report.Text("WA-C200-000-S-SYOZAI(01)", .JigyoshoAddress1)
					Else
						report.Text("WA-C200-000-S-SYOZAI2(01)", .JigyoshoAddress1)
					End If
				End If
				If Not .JigyoshoName2Kbn Then
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoName2JigyosyoRendo) <= 24 Then
						report.Text("WA-C200-000-S-MEISYO(02)", .JigyoshoName2JigyosyoRendo)
					Else
						report.Text("WA-C200-000-S-MEISYO2(02)", .JigyoshoName2JigyosyoRendo)
					End If
				Else
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoName2) <= 24 Then
						report.Text("WA-C200-000-S-MEISYO(02)", .JigyoshoName2)
					Else
						report.Text("WA-C200-000-S-MEISYO2(02)", .JigyoshoName2)
					End If
				End If
				If Not .JigyoshoAddress2Kbn Then
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoAddress2JigyosyoRendo) <= 40 Then
						report.Text("WA-C200-000-S-SYOZAI(02)", .JigyoshoAddress2JigyosyoRendo)
					Else
						report.Text("WA-C200-000-S-SYOZAI2(02)", .JigyoshoAddress2JigyosyoRendo)
					End If
				Else
					If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(.JigyoshoAddress2) <= 40 Then
						report.Text("WA-C200-000-S-SYOZAI(02)", .JigyoshoAddress2)
					Else
						report.Text("WA-C200-000-S-SYOZAI2(02)", .JigyoshoAddress2)
					End If
				End If


				'市町村分割区分が「0」の場合は上段を出力しない
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn <> "0" Then
					' Head-count totals print in 8-character fields. The per-capita head counts
					' below print regardless of ShichosonBunkatukbn.
					report.Text("WA-C200-000-22(01)", HtsReportCommon.NRSetFormat(.NJigyoshoShichosonJugyo1, "######", 8, True))
					report.Text("WA-C200-000-22(02)", HtsReportCommon.NRSetFormat(.NJigyoshoShichosonJugyo2, "######", 8, True))
					report.Text("WA-C200-000-21", HtsReportCommon.NRSetFormat(.NAllJugyoTotal, "######", 8, True))
					report.Text("WA-C200-000-22(04)", HtsReportCommon.NRSetFormat(.NShichosonJugyoTotal, "######", 8, True))
				End If

				report.Text("WA-C200-000-23(01)", HtsReportCommon.NRSetFormat(.NJigyoshoKintowariJugyo1, "######", 8, True))
				report.Text("WA-C200-000-23(02)", HtsReportCommon.NRSetFormat(.NJigyoshoKintowariJugyo2, "######", 8, True))
				report.Text("WA-C200-000-23(04)", HtsReportCommon.NRSetFormat(.NKintowariJugyoTotal, "######", 8, True))

				' Both account-type circles are hidden first, so each appears only when the
				' account type exactly equals its literal ("普通" for 01, "当座" for 02).
				report.Visible("CIRCLE-KOUZA-01", False)
				report.Visible("CIRCLE-KOUZA-02", False)

				kihoflg = False

				' kihoflg is True only when the refund claim is 0 and SashihikiiShichosonZei is 0
				' or more. For example, a refund of 0 with a difference of -100 leaves kihoflg
				' False.
				If .KampuSeikyuZei = 0 AndAlso -1 < .SashihikiiShichosonZei Then
					kihoflg = True
				End If

				' Bank details print when KampuKinyuOutputKbn is True or kihoflg is False, that
				' is, when a refund is claimed or the difference is negative. When the Kbn flag is
				' False, values come from the local basic info row rather than from this detail
				' row.
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KampuKinyuOutputKbn = True OrElse _
							kihoflg = False Then

					If .KampuKinyuBankNameKbn = False Then
						report.Text("WA-C000-000-G-NAME", htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KampuKinyuBankName)
					Else
						report.Text("WA-C000-000-G-NAME", .KampuKinyuBankName)
					End If

					If .KampuKinyuShitenNameKbn = False Then
						report.Text("WA-C000-000-G-SHITEN", htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KampuKinyuShitenName)
					Else
						report.Text("WA-C000-000-G-SHITEN", .KampuKinyuShitenName)
					End If

					If .KampuKinyuYokinNameKbn = False Then
						If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KampuKinyuYokinName = "普通" Then
							report.Visible("CIRCLE-KOUZA-01", True)
						End If
					Else
						If .KampuKinyuYokinName = "普通" Then
							report.Visible("CIRCLE-KOUZA-01", True)
						End If
					End If

					If .KampuKinyuYokinNameKbn = False Then
						If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KampuKinyuYokinName = "当座" Then
							report.Visible("CIRCLE-KOUZA-02", True)
						End If
					Else
						If .KampuKinyuYokinName = "当座" Then
							report.Visible("CIRCLE-KOUZA-02", True)
						End If
					End If

					If .KampuKinyuKozaNumberKbn = False Then
						report.Text("WA-C000-000-G-KOZA", htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KampuKinyuKozaNumber)
					Else
						report.Text("WA-C000-000-G-KOZA", .KampuKinyuKozaNumber)
					End If
				End If

				' The refund and deferral amounts print whether or not the bank block above was
				' written.
				report.Text("WA-C200-000-KANPU", HtsReportCommon.NRSetFormat(.KampuSeikyuZei, "###########", 13, True))
				report.Text("WA-C200-000-YUUYO", HtsReportCommon.NRSetFormat(.ChoshuYuyoZei, "###########", 13, True))

				'入力があれば入力情報を出力する
				JimushoName = ""
				' The office name is chosen before the print flag is checked, because its
				' emptiness also selects the field used for the tax accountant's name.
				' VerticalReplace runs only when the name is actually printed.
				If .HtsJimushoNameKbn = False Then
					JimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(MyBase.UserContext)
				Else
					JimushoName = .HtsJimushoName
				End If
				If printJimushoName = True Then
					JimushoName = VerticalReplace(JimushoName)
					report.Text("JimushoName", JimushoName)
				End If

				ZeirishiName = ""
				If .KanyoZeirishiNameKbn = False Then
					ZeirishiName = FwkKomonsakiUtil.GetKomonsakiZeirishiName(MyBase.UserContext)
				Else
					ZeirishiName = .KanyoZeirishiName
				End If
				' An empty office name sends the accountant's name to WA-ZEIRISHIMEI-01. Otherwise
				' it goes to KanyoZeirishiName. This test uses the office-name value even when
				' printJimushoName is False.
				If kanyozeirishikbn = True Then
					ZeirishiName = VerticalReplace(ZeirishiName)
					If JimushoName = "" Then
						report.Text("WA-ZEIRISHIMEI-01", ZeirishiName)
					Else
						report.Text("KanyoZeirishiName", ZeirishiName)
					End If
				End If

			End With

			' Row 0 of the client table always exists, because of the placeholder added in
			' EditDataSet.
			With Me.common.M_CmmKomonsakiInfo(0)
				' The corporate number prints only for fiscal years starting on or after an
				' earlier cutoff date in the code.
				If DateValue("2016/1/1") <= MyBase.UserContext.Komonsaki.FromJigyoNendo Then
					report.Text("HojinNumber", .HojinNumber)
				End If

				'住所表示区分が「0」の場合に出力
				If htsChihoBasicInfo.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
					'住所1、住所2
					If MyBase.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
						report.Text("WA-B000-000-N-ZYUSYO-O", .Address1)
						report.Text("WA-B000-000-N-ZYUSYO-U", .Address2)
					End If
					If MyBase.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
						report.Text("WR-TEL-01", .Tel1)
					ElseIf DateValue("2025/04/01") <= MyBase.UserContext.Komonsaki.FromJigyoNendo AndAlso htsChihoBasicInfo.M_HtsChihoBasicInfo(0).HojinNozeichiTel2Kbn = False Then
						report.Text("WR-TEL-01", .Tel1)
					Else
						report.Text("WR-TEL-01", htsChihoBasicInfo.M_HtsChihoBasicInfo(0).HojinNozeichiTel2)
					End If

				End If

				'事業年度
				report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.FromJigyoNendo, "g"))
				' Only the year parts use the WakuAri variant of the date formatter. Era, month
				' and day use CreateDateStringYmd.
				report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
				report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
				report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
				report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.ToJigyoNendo, "g"))
				report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
				report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
				report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

				'申告書種類
				report.Visible("CIRCLE-SYURUI-01", False)
				report.Visible("CIRCLE-SYURUI-02", False)

				If .AoiroShinkokuKbn = True Then
					report.Visible("CIRCLE-SYURUI-01", True)
				Else
					report.Visible("CIRCLE-SYURUI-02", True)
				End If

				'関与税理士電話番号
				If 0 < htsC20Meisai.M_HtsC20Meisai.Count AndAlso _
					kanyozeirishiTelkbn = True Then
					' The detail row's own phone is used when KanyoZeirishiTelKbn is True,
					' otherwise the client record's phone. The formatted text is cut by byte
					' position into bytes 1–5, 6–9 and 10–13 for the three parts.
					If htsC20Meisai.M_HtsC20Meisai.Item(outputRow).KanyoZeirishiTelKbn = False Then
						wrTelKanho = HtsReportCommon.FormatTel(.KanyoZeirishiTel)
					Else
						wrTelKanho = HtsReportCommon.FormatTel(htsC20Meisai.M_HtsC20Meisai.Item(outputRow).KanyoZeirishiTel)
					End If
					report.Text("WA-TEL1", Framework.Library.Strings.MidB(wrTelKanho, 1, 5))
					report.Text("WA-TEL2", Framework.Library.Strings.MidB(wrTelKanho, 6, 4))
					report.Text("WA-TEL3", Framework.Library.Strings.MidB(wrTelKanho, 10, 4))
					report.Text("WA-TEL-KAKKO", "()")
				End If

			End With

			With htsBasic.M_HtsBasicInfo(0)

				Dim makeP As String

				' ShinkokuKbn "0", "1" and "2" map to the final, amended-final and interim labels.
				' The interim case also prints the calculation period's from and to dates.
				Select Case .ShinkokuKbn
					Case "0"
						makeP = "確　定"
					Case "1"
						makeP = "修正確定"
					Case "2"
						makeP = "中　間"
				End Select
				report.Text("WR-SHINKOKU", makeP)
				If .ShinkokuKbn.Equals("2") Then
					report.Text("WA-B000-000-C-ZGG", HtsReportCommon.GetEra(.NChukanCalcDateFrom, MyBase.UserContext))
					report.Text("WA-B000-000-C-ZYY", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "y"))
					report.Text("WA-B000-000-C-ZMM", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "m"))
					report.Text("WA-B000-000-C-ZDD", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "d"))
					report.Text("WA-B000-000-C-IGG", HtsReportCommon.GetEra(.NChukanCalcDateTo, MyBase.UserContext))
					report.Text("WA-B000-000-C-IYY", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "y"))
					report.Text("WA-B000-000-C-IMM", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "m"))
					report.Text("WA-B000-000-C-IDD", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "d"))
				End If
			End With

			' Both eras start at the default era and are always printed at the end of this block.
			' They are replaced only for an amended return whose basis date has a non-null era.
			Dim Era As String = HtsReportCommon.GetDefaultEra(MyBase.UserContext)

			Dim era2 As String = HtsReportCommon.GetDefaultEra(MyBase.UserContext)


			With htsChihoBasicInfo.M_HtsChihoBasicInfo(0)

				'修正申告の場合は申告の基礎を出力
				If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then

					' A basis code other than "0" or "1" fills the Kosei date and shows exactly
					' one of three circles for codes "2", "3" and "4". Code "1" fills the Shusei
					' date. Code "0" and non-amended returns only hide the circles.
					If .ShinkokuKisoKbn <> "0" AndAlso .ShinkokuKisoKbn <> "1" Then

						If .IsShinkokuKisoEraNull = False Then
							Era = HtsReportCommon.ConvertEraNumbertToEra(NullReplace.NInt(.NShinkokuKisoEra))
						End If

						report.Text("ShinkokuKisoKoseiDate-Year", HtsReportCommon.NRSetFormat(.NShinkokuKisoYear, "##", 2, True))	   '申告の基礎となった日
						report.Text("ShinkokuKisoKoseiDate-Month", HtsReportCommon.NRSetFormat(.NShinkokuKisoMonth, "##", 2, True))	   '申告の基礎となった日
						report.Text("ShinkokuKisoKoseiDate-Day", HtsReportCommon.NRSetFormat(.NShinkokuKisoDay, "##", 2, True))	'申告の基礎となった日

						Select Case .ShinkokuKisoKbn
							Case "2"
								report.Visible("ShinkokuKisoKbn-01", True)
								report.Visible("ShinkokuKisoKbn-02", False)
								report.Visible("ShinkokuKisoKbn-03", False)
							Case "3"
								report.Visible("ShinkokuKisoKbn-01", False)
								report.Visible("ShinkokuKisoKbn-02", True)
								report.Visible("ShinkokuKisoKbn-03", False)
							Case "4"
								report.Visible("ShinkokuKisoKbn-01", False)
								report.Visible("ShinkokuKisoKbn-02", False)
								report.Visible("ShinkokuKisoKbn-03", True)
							Case Else
								report.Visible("ShinkokuKisoKbn-01", False)
								report.Visible("ShinkokuKisoKbn-02", False)
								report.Visible("ShinkokuKisoKbn-03", False)
						End Select

					Else

						If .ShinkokuKisoKbn = "1" Then

							If .IsShinkokuKisoEraNull = False Then
								era2 = HtsReportCommon.ConvertEraNumbertToEra(NullReplace.NInt(.NShinkokuKisoEra))
							End If

							report.Text("ShinkokuKisoShuseiDate-Year", HtsReportCommon.NRSetFormat(.NShinkokuKisoYear, "##", 2, True))	   '申告の基礎となった日
							report.Text("ShinkokuKisoShuseiDate-Month", HtsReportCommon.NRSetFormat(.NShinkokuKisoMonth, "##", 2, True))	   '申告の基礎となった日
							report.Text("ShinkokuKisoShuseiDate-Day", HtsReportCommon.NRSetFormat(.NShinkokuKisoDay, "##", 2, True))	'申告の基礎となった日
						End If

						report.Visible("ShinkokuKisoKbn-01", False)
						report.Visible("ShinkokuKisoKbn-02", False)
						report.Visible("ShinkokuKisoKbn-03", False)

					End If

				Else

					report.Visible("ShinkokuKisoKbn-01", False)
					report.Visible("ShinkokuKisoKbn-02", False)
					report.Visible("ShinkokuKisoKbn-03", False)

				End If

				report.Text("ShinkokuKisoKoseiDate-Era", Era)
				report.Text("ShinkokuKisoShuseiDate-Era", era2)
				' These amounts come from the local basic info row, not from the detail row, so
				' they are the same on every form printed in one run.
				report.Text("WA-C200-000-01-O", HtsReportCommon.NRSetFormat(.NKazeiStandardShitohitokuZeigaku, "###########", 13, True))
				report.Text("WA-C200-000-01-U", HtsReportCommon.NRSetFormat(.NKazeiStandardZeigaku, "##########0", 13, True))
				report.Text("KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(.NKazeiStandardSpecialKojoGaku, "###########", 13, True))
				report.Text("WA-C200-000-04", HtsReportCommon.NRSetFormat(.NKazeiStandardKampuKojoGaku, "###########", 13, True))
				report.Text("WA-C200-000-05", HtsReportCommon.NRSetFormat(.NKazeiStandardTaishokuNenkinHojinZei, "###########", 13, True))

				' The circles are hidden and then one is shown, so each pair always has exactly
				' one mark. The interim-return need comes from this form's detail row and the
				' extension flag from the local basic info row.
				report.Visible("CIRCLE-YOUHI-01", False)
				report.Visible("CIRCLE-YOUHI-02", False)

				If htsC20Meisai.M_HtsC20Meisai(outputRow).YokukiChukanShinkokuYouhi = True Then
					report.Visible("CIRCLE-YOUHI-01", True)
				Else
					report.Visible("CIRCLE-YOUHI-02", True)
				End If

				report.Visible("CIRCLE-UMU-01", False)
				report.Visible("CIRCLE-UMU-02", False)

				If .ShinkokuEnchoHojinKbn = True Then
					report.Visible("CIRCLE-UMU-01", True)
				Else
					report.Visible("CIRCLE-UMU-02", True)
				End If

			End With

			With Me.htsB010Common.M_HtsB010Common(0)

				' Row 0 always exists here because of the placeholder. Each date is split into
				' era, year, month and day parts by repeated calls to the same formatter.
				report.Text("WA-B000-000-KGG", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "g"))
				report.Text("WA-B000-000-KYY", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "y"))
				report.Text("WA-B000-000-KMM", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "m"))
				report.Text("WA-B000-000-KDD", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "d"))

				'解散日
				report.Text("KaisanDate-Era", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "g"))
				report.Text("KaisanDate-Year", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "y"))
				report.Text("KaisanDate-Month", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "m"))
				report.Text("KaisanDate-Day", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "d"))

				'残余財産分配日
				report.Text("ZanyoZaisamBumpaiDate-Era", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "g"))
				report.Text("ZanyoZaisamBumpaiDate-Year", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "y"))
				report.Text("ZanyoZaisamBumpaiDate-Month", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "m"))
				report.Text("ZanyoZaisamBumpaiDate-Day", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "d"))

			End With

			' No placeholder row is added for this table, so these fields are printed only when it has a row.
			If 0 < htsB05x01.M_HtsB05x01.Count Then
			With htsB05x01.M_HtsB05x01(0)
				report.Text("WA-B000-000-SHIHONKIN", HtsReportCommon.NRSetFormat(.NShihonShusshiSashihikiTsumitate, "#############", 15, True))	'資本金等の額
				' When the client's Shihonkin is 0, the N-prefixed column and a pattern ending in
				' "#" are used. Otherwise the plain column and a pattern ending in "0" are used.
				If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
					report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate, "#,###,###,###,###", 15, True))	 '資本金等の額の計算に関する明細書(差引計)
				Else
					report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(.ShihonSashihikiTsumitate, "#,###,###,###,##0", 15, True))	 '資本金等の額の計算に関する明細書(差引計)
				End If
			End With
			End If

			'資本金(B05-1)
			report.Text("KimatsuShihonGassan", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NKimatsuShihonGassan, "#############", 15, True))
			' The same Shihonkin test selects the column and pattern for KimatsuShihonto, read
			' from the local basic info row.
			If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
				report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(htsChihoBasicInfo.M_HtsChihoBasicInfo(0).NKimatsuShihonto, "#############", 15, True))
			Else
				report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(htsChihoBasicInfo.M_HtsChihoBasicInfo(0).KimatsuShihonto, "############0", 15, True))
			End If
			' Ishoflag counts matching office-detail rows and becomes the two-digit slot suffix,
			' formatted with "0#". The second match fills fields ending in "(02)".
			Dim Ishoflag As Integer = 0

			'市町村コード一致確認
			If 0 < htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Count Then
				' Every office-detail row whose trimmed code equals this form's municipality code
				' is printed, in table order. For example, rows with codes A, B, A on a form for A
				' fill slots 01 and 02 from rows 0 and 2.
				For lj3 As Integer = 0 To htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Count - 1
					With htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai(lj3)

						'市町村コード比較チェック
						If Trim(ShikuchosonCode_bf) = Trim(.ShikuchosonCode) Then
							Ishoflag = Ishoflag + 1
							'区名
							report.Text("WA-C200-000-KUMEI(" & Ishoflag.ToString("0#") & ")", htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai(lj3).KuName)
							'区コード
							report.Text("WA-C200-000-CODE(" & Ishoflag.ToString("0#") & ")", htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai(lj3).NKuCode)
							'月数
							report.Text("WA-C200-000-TUKI(" & Ishoflag.ToString("0#") & ")", HtsReportCommon.NRSetFormat(htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai(lj3).NTsuki, "##", 2, False))
							'人数
							report.Text("WA-C200-000-NIN(" & Ishoflag.ToString("0#") & ")", HtsReportCommon.NRSetFormat(htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai(lj3).NJugyosha, "####", 6, True))
							'金額
							report.Text("WA-C200-000-KINTO(" & Ishoflag.ToString("0#") & ")", HtsReportCommon.NRSetFormat(htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai(lj3).KintowariGaku, "#####00", 7, False))

						End If
					End With
				Next
			End If
		End Sub

		''' <summary>
		''' 日付文字列を作成する（指定された元号の日付）
		''' </summary>
		''' <param name="dt">西暦の日付</param>
		''' <returns>日付文字列（和暦）
		''' </returns>
		''' <remarks>
		''' 例) 平成18. 3.31 <br/>
		''' </remarks>
		Private Function CreateDateString(ByVal dt As Date) As String

			' Converts a date through DateUtil into era, year, month and day, each right-aligned
			' in two characters. For example, era year 5, month 3, day 31 gives the era followed
			' by " 5. 3.31". The first year of an era prints as "元" with no padding.
			Dim ks As String
			Dim ds As String
			Dim util As New DateUtil
			Dim ret As String
			Dim eyear As String
			Dim je As JapaneseEra


			'西暦を和暦へ変換
			je = util.ToJapaneseEra(dt)

			If je.Year = 1 Then
				ks = RSet(je.Month.ToString("##"), 2)
				ds = RSet(je.Day.ToString("##"), 2)
				ret = je.Era & "元." & ks & "." & ds

				Return ret
			End If

			eyear = RSet(je.Year.ToString("##"), 2)
			ks = RSet(je.Month.ToString("##"), 2)
			ds = RSet(je.Day.ToString("##"), 2)
			ret = je.Era & eyear & "." & ks & "." & ds

			Return ret

		End Function

		''' <summary>
		''' 帳票の出力編集/地方税用
		''' </summary>
		''' <param name="Report">レポートオブジェクト</param>
		''' <param name="info">出力情報</param>
		''' <remarks></remarks>
		Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

			' For each detail row the steps are: select the form for the print side, call
			' PositionSetting, then fill the fields. FormClose is in Finally, so the form is
			' closed even when filling throws.
			Dim row As Integer
			EditDataSet(Report, info)

			For row = 0 To htsC20Meisai.M_HtsC20Meisai.Count - 1

				Try

					' The front side (Hyou) opens no form here. The back side (Ura) opens HTCKA000
					' for Uransyo and HTCK0000 for other kinds, then sets layers A to D.
					Select Case Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui
						Case PrintSyurui.Hyou

						Case PrintSyurui.Ura
							'FormOpen用キーとレイヤ設定
							If info.ReportSyurui = ReportSyurui.Uransyo Then
								Report.FormOpen("HTCKA000", False)
							Else
								Report.FormOpen("HTCK0000", False)
							End If

							Report.LayerSet("A,B,C,D")

					End Select

					Call PositionSetting(Report, info)
					EditDataSetC20(row, Report, info)
				Finally
					Report.FormClose()
				End Try

			Next

			' The datasets are disposed only after every row has been printed, since each call to
			' EditDataSetC20 reads them.
			common.Dispose()
			htsBasic.Dispose()
			htsC20Meisai.Dispose()
			htsChihoBasicInfo.Dispose()
			htsJigyoshoInfo.Dispose()
			htsC20JigyoshoMeisai.Dispose()
			htsB010Common.Dispose()
		End Sub
		''' <summary>
		''' Replaces the long-vowel mark and both full-width and half-width parentheses with
		''' characters suited to vertical text, so "(株)" becomes "∧株∨". It is applied only to the
		''' office and tax accountant names.
		''' </summary>
		Private Function VerticalReplace(ByVal exception As String) As String
			exception = Replace(exception, "ー", "｜")
			exception = Replace(exception, "（", "∧")
			exception = Replace(exception, "）", "∨")
			exception = Replace(exception, ")", "∨")
			exception = Replace(exception, "(", "∧")
			Return exception
		End Function

	End Class

End Namespace

' Fills the CORHT310 report form with values from tables carried in an OutputInfoItem's DataSet.
' OutputEdit opens the form, sets layers according to PrintSyurui, runs PositionSetting and then
' the public EditDataSet, and closes the form in a Finally block. The public EditDataSet merges
' four named tables into local typed datasets, adds a keyed row to three of them if they arrive
' empty, and hands all four to the private overload. That overload writes the period, the company
' name and the first M_HtsB03x01 row's amounts and rates to named report fields.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
	<ClassVersion("11.4.8")>
	Public Class HtsB03x01Edit
		Inherits EditBase

#Region "定数"
		Private Const ClassName As String = "HtsB03x01Edit"
#End Region

#Region "コンストラクタ"

#End Region

#Region "内部変数"
#End Region

#Region "DataSet編集"
		''' <summary>
		''' データセットを編集する
		''' </summary>
		''' <param name="Report">エンジン</param>
		''' <param name="info">出力情報</param>
		Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
			Dim common As New CmmKomonsakiInfoData
			Dim b03x01 As New HtsB03x01Data
			Dim htsBasic As New HtsBasicInfoData
			Dim b04 As New HtsB04Data

			' Each Merge copies the rows of the table with that name in info.Data into the
			' matching table of the typed dataset, so later reads go through typed row properties.
			common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
			htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
			b03x01.Merge(info.Data.Tables("M_HtsB03x01"))
			' M_HtsB04 is merged and passed on as it arrives; it gets no empty-row seeding.
			b04.Merge(info.Data.Tables("M_HtsB04"))

			' An empty table gets one row holding only JimushoID and NaibuID from UserContext;
			' every other column keeps its default, and the private overload reads that row like
			' loaded data.
			If 0 = common.M_CmmKomonsakiInfo.Count Then
				Dim r As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
				r.JimushoID = UserContext.JimushoID
				r.NaibuID = UserContext.Komonsaki.NaibuID
				common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(r)
			End If

			If 0 = htsBasic.M_HtsBasicInfo.Count Then
				Dim r As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
				r.JimushoID = UserContext.JimushoID
				r.NaibuID = UserContext.Komonsaki.NaibuID
				htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(r)
			End If

			' This seeding matters because the private overload reads M_HtsB03x01(0) and
			' M_HtsBasicInfo(0) without checking the count, so an empty table would otherwise
			' throw there.
			If 0 = b03x01.M_HtsB03x01.Count Then
				Dim r As HtsB03x01Data.M_HtsB03x01Row = b03x01.M_HtsB03x01.NewM_HtsB03x01Row()
				r.JimushoID = UserContext.JimushoID
				r.NaibuID = UserContext.Komonsaki.NaibuID
				b03x01.M_HtsB03x01.AddM_HtsB03x01Row(r)
			End If

			'データセット編集
			EditDataSet(Report, common, b03x01, htsBasic, b04)

			'後始末
			common.Dispose()
			htsBasic.Dispose()
			b03x01.Dispose()
			b04.Dispose()
		End Sub

		''' <summary>
		''' データセットの編集
		''' </summary>
		''' <param name="report">レポートエンジン</param>
		''' <param name="common">共通データセット</param>
		''' <param name="B03x01">データセット（別表３の一）</param>
		Private Sub EditDataSet(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal B03x01 As HtsB03x01Data, ByVal htsBasic As HtsBasicInfoData, ByVal htsB04 As HtsB04Data)

			'-------------------------------------------------------------
			'   基本情報
			'-------------------------------------------------------------
			'自事業年度開始・自事業年度終了
			report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
			'至事業年度開始・至事業年度終了
			report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))
			' 法人名
			report.Text("KomonsakiName", UserContext.Komonsaki.Name)

			'-------------------------------------------------------------
			Dim row As HtsB03x01Data.M_HtsB03x01Row = B03x01.M_HtsB03x01(0)

			' Each amount goes through NRSetFormat with a mask, a width of 19 and a flag; most
			' amount fields share this all-# mask and the True flag.
			report.Text("TokiRyuhoShotokuKinUchi", HtsReportCommon.NRSetFormat(row.NTokiRyuhoShotokuKinUchi, "#,###,###,###,###", 19, True))

			report.Text("TokiRyuhoShotokuKin", HtsReportCommon.NRSetFormat(row.NTokiRyuhoShotokuKin, "#,###,###,###,###", 19, True))

			report.Text("TokiRyuhoZenkiHaito", HtsReportCommon.NRSetFormat(row.NTokiRyuhoZenkiHaito, "#,###,###,###,###", 19, True))

			report.Text("TokiRyuhoTokiHaito", HtsReportCommon.NRSetFormat(row.NTokiRyuhoTokiHaito, "#,###,###,###,###", 19, True))

			report.Text("TokiHojinZei", HtsReportCommon.NRSetFormat(row.NTokiHojinZei, "#,###,###,###,###", 19, True))

			'基礎控除対象法人税額
			report.Text("TokiBasicHojinZei", HtsReportCommon.NRSetFormat(row.NTokiBasicHojinZei, "#,###,###,###,###", 19, True))

			'中小企業の軽減税額
			report.Text("ChushoKigyoTokiBasicHojinZei", HtsReportCommon.NRSetFormat(row.NChushoKigyoTokiBasicHojinZei, "#,###,###,###,###", 19, True))

			report.Text("TokiJuminZei", HtsReportCommon.NRSetFormat(row.NTokiJuminZei, "#,###,###,###,###", 19, True))

			' The strike lines depend on the raw TokiBasicHojinZei and
			' ChushoKigyoTokiBasicHojinZei properties, not the N-prefixed ones used for printing.
			' The left pair shows only when the first is 0 and the second is not: with 0 and 500,
			' the left lines appear and the right lines stay hidden.
			If row.TokiBasicHojinZei = 0 AndAlso row.ChushoKigyoTokiBasicHojinZei <> 0 Then
				report.Visible("TokiJuminZeiPrintDelLineKbnLeft-O", True)
				report.Visible("TokiJuminZeiPrintDelLineKbnLeft-U", True)
			Else
				report.Visible("TokiJuminZeiPrintDelLineKbnLeft-O", False)
				report.Visible("TokiJuminZeiPrintDelLineKbnLeft-U", False)
			End If
			' The right pair is the mirror case: with 1200 and 0, only the right lines appear. If
			' both are 0, or both are non-zero (for example 1200 and 500), all four lines are
			' hidden, because both Else branches set Visible to False explicitly.
			If row.TokiBasicHojinZei <> 0 AndAlso row.ChushoKigyoTokiBasicHojinZei = 0 Then
				report.Visible("TokiJuminZeiPrintDelLineKbnRight-O", True)
				report.Visible("TokiJuminZeiPrintDelLineKbnRight-U", True)
			Else
				report.Visible("TokiJuminZeiPrintDelLineKbnRight-O", False)
				report.Visible("TokiJuminZeiPrintDelLineKbnRight-U", False)
			End If

			' This field gets a fixed literal on every run, not a value from the data.
			report.Text("DEN-7Zeiritsu", "2")

			report.Text("TokuteiKifukinKojoGaku", HtsReportCommon.NRSetFormat(row.NTokuteiKifukinKojoGaku, "#,###,###,###,###", 19, True))

			report.Text("ChoseiChihoZeiKojoGaku", HtsReportCommon.NRSetFormat(row.NChoseiChihoZeiKojoGaku, "#,###,###,###,###", 19, True))

			report.Text("JuminzeiKojoGaku", HtsReportCommon.NRSetFormat(row.NJuminzeiKojoGaku, "#,###,###,###,###", 19, True))

			report.Text("SashihikiTokiJuminzei", HtsReportCommon.NRSetFormat(row.NSashihikiTokiJuminzei, "#,###,###,###,###", 19, True))

			' The NSashihikiTokiJuminzei value is printed a second time, into a separate field.
			report.Text("SashihikiTokiJuminzei2", HtsReportCommon.NRSetFormat(row.NSashihikiTokiJuminzei, "#,###,###,###,###", 19, True))

			report.Text("ForeignShotokuZeiGaku", HtsReportCommon.NRSetFormat(row.NForeignShotokuZeiGaku, "#,###,###,###,###", 19, True))

			' HojinZeiTotal differs from the amounts around it in its mask, which ends in ##0
			' instead of #, and in its flag, which is False.
			report.Text("HojinZeiTotal", HtsReportCommon.NRSetFormat(row.NHojinZeiTotal, "#,###,###,###,##0", 19, False))

			' 他の法人の中間申告分の還付法人税額(控除税額加算額)
			report.Text("OtherHojinChoboGenzangaku", HtsReportCommon.NRSetFormat(row.NOtherHojinChoboGenzangaku, "#,###,###,###,###", 19, True))

			report.Text("TokiRyuhoKin", HtsReportCommon.NRSetFormat(row.NTokiRyuhoKin, "#,###,###,###,###", 19, True))

			report.Text("RyuhoKojoGaku", HtsReportCommon.NRSetFormat(row.NRyuhoKojoGaku, "#,###,###,###,###", 19, True))

			' From here the KazeiRyuhoKin amounts switch to the mask ending in ##0 but keep the
			' True flag; the tax amounts further down go back to the all-# mask.
			report.Text("KazeiRyuhoKin", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoKin, "#,###,###,###,##0", 19, True))

			'事業年度（月）
			report.Text("JigyoNendoTsukiRoundUp1", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp, "##", 2, False))

			' The month fields on either side of this line both come from row 0 of M_HtsBasicInfo,
			' which the public method guarantees exists, formatted with ## at width 2.
			report.Text("KazeiRyuhoKin3000UnderGaku", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoKin3000UnderGaku, "#,###,###,###,##0", 19, True))

			'事業年度（月）
			report.Text("JigyoNendoTsukiRoundUp2", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp, "##", 2, False))

			report.Text("KazeiRyuhoKinOkuUnderGaku", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoKinOkuUnderGaku, "#,###,###,###,##0", 19, True))

			report.Text("KazeiRyuhoKinOkuOverGaku", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoKinOkuOverGaku, "#,###,###,###,##0", 19, True))

			report.Text("KazeiRyuhoKinTotal", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoKinTotal, "#,###,###,###,##0", 19, True))

			' Rates use the #0.0 mask at width 4 with the flag False, and each rate is followed by
			' its PercentGaku amount from the same row.
			report.Text("KazeiRyuhoZei3000UnderRate", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZei3000UnderRate, "#0.0", 4, False))

			report.Text("KazeiRyuhoZei3000UnderPercentGaku", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZei3000UnderPercentGaku, "#,###,###,###,###", 19, True))

			report.Text("KazeiRyuhoZeiOkuUnderRate", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZeiOkuUnderRate, "#0.0", 4, False))

			report.Text("KazeiRyuhoZeiOkuUnderPercentGaku", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZeiOkuUnderPercentGaku, "#,###,###,###,###", 19, True))

			report.Text("KazeiRyuhoZeiOkuOverRate", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZeiOkuOverRate, "#0.0", 4, False))

			report.Text("KazeiRyuhoZeiOkuOverPercentGaku", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZeiOkuOverPercentGaku, "#,###,###,###,###", 19, True))

			' Every value on this form is read from a stored column; nothing is summed or
			' multiplied here, so KazeiRyuhoZeiTotal prints exactly what the row holds.
			report.Text("KazeiRyuhoZeiTotal", HtsReportCommon.NRSetFormat(row.NKazeiRyuhoZeiTotal, "#,###,###,###,###", 19, True))

			'最後にいまのテーブルは不要になる
			row = Nothing

			' e-tax対応
			If ReportCommonInfo.Instance.Etax Then
				' 適用年度
				report.Text("DEN-TEKIYONENDO", "令七・四・一")
			End If

		End Sub
#End Region

#Region "出力編集"
		Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
			Try
				' フォームオープン
				Report.FormOpen("CORHT310", False)
				' レイヤー制御
				Select Case (ReportCommonInfo.Instance.PrintSyurui)
					' Only PrintSyurui 1 sets layers, here A, B and C; a value of 2 or any other
					' value makes no LayerSet call.
					Case 1 '宛名・ヘッダレイヤー
						Report.LayerSet("A,B,C")
					Case 2
				End Select
				' 位置補正
				PositionSetting(Report, info)
				' データセット編集
				EditDataSet(Report, info)
			Finally
				' This runs whether or not editing throws, so a failed edit does not leave
				' CORHT310 open.
				Report.FormClose()
			End Try
		End Sub

#End Region

	End Class
End Namespace

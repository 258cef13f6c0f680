' Fills the CORHT310f report form from two tables carried in an OutputInfoItem's DataSet,
' following the same steps as HtsB03x01Edit with fewer tables and fields. OutputEdit opens the
' form, sets layers for PrintSyurui 1, runs PositionSetting and the public EditDataSet, and closes
' the form in a Finally block. The public EditDataSet merges M_HtsBasicInfo and M_HtsB03x01 into
' local typed datasets and seeds a keyed row into either one if it is empty. It then passes both
' to the private overload, which prints the period, the company name and the Tsumitate and Shotoku
' amounts from the first M_HtsB03x01 row.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
	Public Class HtsB03x01fEdit
		Inherits EditBase

#Region "出力編集"
		Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
			' The Finally block makes FormClose run even when positioning or editing throws.
			Try
				' フォームオープン
				Report.FormOpen("CORHT310f", False)
				' レイヤー制御
				Select Case (ReportCommonInfo.Instance.PrintSyurui)
					Case 1 '宛名・ヘッダレイヤー
						' Only layers A and B are set here, where CORHT310 sets A, B and C;
						' PrintSyurui 2 or any other value sets no layers.
						Report.LayerSet("A,B")
					Case 2
				End Select
				' 位置補正
				PositionSetting(Report, info)
				' データセット編集
				EditDataSet(Report, info)
			Finally
				Report.FormClose()
			End Try
		End Sub

		''' <summary>
		''' Builds the datasets the private overload needs; they are local and are disposed once
		''' that overload returns.
		''' </summary>
		Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
			Dim htsBasic As New HtsBasicInfoData
			Dim b03x01 As New HtsB03x01Data

			' Each table is looked up by name in info.Data, and its rows are copied into the typed
			' table of the same name.
			htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
			b03x01.Merge(info.Data.Tables("M_HtsB03x01"))

			' An empty table gets one row with only JimushoID and NaibuID set from UserContext,
			' because the private overload reads row 0 of both tables without checking the count.
			If htsBasic.M_HtsBasicInfo.Count = 0 Then
				Dim r As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
				r.JimushoID = UserContext.JimushoID
				r.NaibuID = UserContext.Komonsaki.NaibuID
				htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(r)
			End If

			If b03x01.M_HtsB03x01.Count = 0 Then
				Dim r As HtsB03x01Data.M_HtsB03x01Row = b03x01.M_HtsB03x01.NewM_HtsB03x01Row()
				r.JimushoID = UserContext.JimushoID
				r.NaibuID = UserContext.Komonsaki.NaibuID
				b03x01.M_HtsB03x01.AddM_HtsB03x01Row(r)
			End If

			EditDataSet(report, b03x01, htsBasic)

			htsBasic.Dispose()
			b03x01.Dispose()
		End Sub

		''' <summary>
		''' Prints stored values only; nothing is computed here, so ShotokuSubTotal and
		''' ShotokuKijunGaku appear exactly as they are held in the row.
		''' </summary>
		Private Sub EditDataSet(ByVal report As EngineBase, ByVal b03x01 As HtsB03x01Data, ByVal htsBasic As HtsBasicInfoData)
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
			Dim row As HtsB03x01Data.M_HtsB03x01Row = b03x01.M_HtsB03x01(0)

			report.Text("TsumitateShihonkin", HtsReportCommon.NRSetFormat(row.NTsumitateShihonkin, "#,###,###,###,###", 19, True))

			' The rate uses #0.0 at width 4 with the flag False, and sits between the capital
			' amount and its PercentGaku amount.
			report.Text("TsumitateShihonkinRate", HtsReportCommon.NRSetFormat(row.NTsumitateShihonkinRate, "#0.0", 4, False))

			report.Text("TsumitateShihonkinPercentGaku", HtsReportCommon.NRSetFormat(row.NTsumitateShihonkinPercentGaku, "#,###,###,###,###", 19, True))

			report.Text("TsumitateKishu", HtsReportCommon.NRSetFormat(row.NTsumitateKishu, "#,###,###,###,###", 19, True))

			' TsumitateKichuZoka and TsumitateKichuGensho pass False as the last NRSetFormat
			' argument where most amounts pass True. TeigakuKijunGaku, ShotokuShuyoKojoGaku,
			' ShotokuBeefKojoGaku and the two ShotokuRyuho amounts below do the same.
			report.Text("TsumitateKichuZoka", HtsReportCommon.NRSetFormat(row.NTsumitateKichuZoka, "#,###,###,###,###", 19, False))

			report.Text("TsumitateKichuGensho", HtsReportCommon.NRSetFormat(row.NTsumitateKichuGensho, "#,###,###,###,###", 19, False))

			report.Text("TsumitateKimatsu", HtsReportCommon.NRSetFormat(row.NTsumitateKimatsu, "#,###,###,###,###", 19, True))

			report.Text("TsumitateKijunGaku", HtsReportCommon.NRSetFormat(row.NTsumitateKijunGaku, "#,###,###,###,###", 19, True))

			report.Text("TeigakuKijunGaku", HtsReportCommon.NRSetFormat(row.NTeigakuKijunGaku, "#,###,###,###,###", 19, False))

			'事業年度（月）
			report.Text("Tsuki", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp, "##", 2, False))

			' The Tsuki field just above reads row 0 of M_HtsBasicInfo; it is the only value in
			' this overload not taken from M_HtsB03x01.
			report.Text("ShotokuTotal", HtsReportCommon.NRSetFormat(row.NShotokuTotal, "#,###,###,###,###", 19, True))

			report.Text("ShotokuItenShisanJotoRiekiGaku", HtsReportCommon.NRSetFormat(row.NShotokuItenShisanJotoRiekiGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuHaitoEkikinFusannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuHaitoEkikinFusannyuGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuForeignEkikinFusannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuForeignEkikinFusannyuGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuJuzoEkikinFusannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuJuzoEkikinFusannyuGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuKampuKin", HtsReportCommon.NRSetFormat(row.NShotokuKampuKin, "#,###,###,###,###", 19, True))

			report.Text("ShotokuKessonkinTokikojoGaku", HtsReportCommon.NRSetFormat(row.NShotokuKessonkinTokikojoGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuChukanSaigaiKessonEkikinSannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuChukanSaigaiKessonEkikinSannyuGaku, "#,###,###,###,###", 19, True))

			' OtherHojinChoboGenzangaku and RyuhoKojoGaku are also printed from the same columns
			' on CORHT310, so a change to either column shows on both forms.
			report.Text("OtherHojinChoboGenzangaku", HtsReportCommon.NRSetFormat(row.NOtherHojinChoboGenzangaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuTankoKojoGaku", HtsReportCommon.NRSetFormat(row.NShotokuTankoKojoGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuShipSonkinSannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuShipSonkinSannyuGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuShipEkikinSannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuShipEkikinSannyuGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuPatentJotoSpecialKojo", HtsReportCommon.NRSetFormat(row.NShotokuPatentJotoSpecialKojo, "#,###,###,###,###", 19, True))

			report.Text("ShotokuTokubetsuKojoGaku", HtsReportCommon.NRSetFormat(row.NShotokuTokubetsuKojoGaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuChoseiEkikinSannyugaku", HtsReportCommon.NRSetFormat(row.NShotokuChoseiEkikinSannyugaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuShuyoKojoGaku", HtsReportCommon.NRSetFormat(row.NShotokuShuyoKojoGaku, "#,###,###,###,###", 19, False))

			report.Text("ShotokSpecialKanjokuriireSonkinSannyugaku", HtsReportCommon.NRSetFormat(row.NShotokSpecialKanjokuriireSonkinSannyugaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokSpecialKanjoTorikuzushiEkikinSannyugaku", HtsReportCommon.NRSetFormat(row.NShotokSpecialKanjoTorikuzushiEkikinSannyugaku, "#,###,###,###,###", 19, True))

			report.Text("ShotokuBeefKojoGaku", HtsReportCommon.NRSetFormat(row.NShotokuBeefKojoGaku, "#,###,###,###,###", 19, False))

			report.Text("ShotokuRyuhoSonkinSannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuRyuhoSonkinSannyuGaku, "#,###,###,###,###", 19, False))

			report.Text("ShotokuRyuhoEkikinSannyuGaku", HtsReportCommon.NRSetFormat(row.NShotokuRyuhoEkikinSannyuGaku, "#,###,###,###,###", 19, False))

			report.Text("ShotokuSubTotal", HtsReportCommon.NRSetFormat(row.NShotokuSubTotal, "#,###,###,###,###", 19, True))

			report.Text("ShotokuKijunGaku", HtsReportCommon.NRSetFormat(row.NShotokuKijunGaku, "#,###,###,###,###", 19, True))

			report.Text("RyuhoKojoGaku", HtsReportCommon.NRSetFormat(row.NRyuhoKojoGaku, "#,###,###,###,###", 19, True))
			' Clearing row drops only this local reference; the typed dataset itself is disposed
			' by the public EditDataSet after this method returns.
			row = Nothing
			' e-tax対応
			If ReportCommonInfo.Instance.Etax Then
				' 適用年度
				report.Text("DEN-TEKIYONENDO", "令七・四・一")
			End If

		End Sub
#End Region

	End Class
End Namespace

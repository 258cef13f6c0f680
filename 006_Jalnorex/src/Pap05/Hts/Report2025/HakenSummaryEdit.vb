' Fills a report form from the typed tables held in the output info, one page for each gyouBan
' value (0, 1, or both). OutputEdit picks the gyouBan range from the first M_HtsBasicInfo row. For
' each value it opens a form, runs CheckDataSet so every table has a row for that gyouBan, then
' calls PositionSetting and EditDataSet, and closes the form in a Finally block. EditDataSet
' copies the tables into fresh typed datasets and passes them to three writers: one for the
' header, dates and totals, and two that print numbered detail rows. The only shared state is the
' report engine and info.Data, which CheckDataSet changes in place before EditDataSet reads it.
Namespace Pap05.Hts.Report2025
	''' <summary>
	''' Holds no state besides a constant. Each call builds its own working datasets and disposes
	''' them before returning.
	''' </summary>
	<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> Public Class HtsC06x05x03x02Edit
		Inherits Jalnorex.Pap05.Framework.Report.Engine.EditBase

#Region " メンバ定数宣言 "
		Private Const ClassName As String = "HakenSummaryEdit"
#End Region

#Region " メンバー変数の宣言 "
#End Region

#Region " コンストラクタ "
		Public Sub New()
		End Sub
#End Region

#Region " データセット編集 "
        ''' <summary>
        ''' Needs CheckDataSet to have run on info.Data for the same gyouBan first. The header
        ''' writer takes the first row its Select returns, and would fail on an empty result.
        ''' </summary>
        Public Sub EditDataSet(ByVal Report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem, ByVal gyouBan As Integer)

            '共通データ定義
            Dim data1 As New Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
            Dim data2 As New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
            '作業用データ定義
            Dim c43 As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data
            Dim c43Hihaken As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData
            Dim c43Haken As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HakenMeisaiData

            'データ設定
            data1.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            ' Merge copies each named table into a typed dataset, so the writers below can use
            ' typed row properties instead of column names.
            data2.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c43.Merge(info.Data.Tables("M_HtsC06x05x03x02"))
            c43Hihaken.Merge(info.Data.Tables("M_HtsC06x05x03x02HihakenMeisai"))
            c43Haken.Merge(info.Data.Tables("M_HtsC06x05x03x02HakenMeisai"))

            'データ編集
            EditDataSetC05x03x02(Report, data1, c43, data2, info, gyouBan)

            '派遣労働者 日々雇用被保険者でない労働者(日々雇用被保険者でない目的退職被保険者を除く。)
            EditDataSetC05x03x02Hihaken(Report, c43, c43Hihaken, gyouBan)

            '派遣労働者 日々雇用被保険者でない労働者(日々雇用被保険者でない目的退職被保険者を除く。)
            EditDataSetC05x03x02Haken(Report, c43, c43Haken, gyouBan)

            '作業用データの解放
            data1.Dispose()
            ' These are local working copies. Disposing them does not touch info.Data, which keeps
            ' the rows merged into it by CheckDataSet.
            data2.Dispose()
            c43.Dispose()
            c43Hihaken.Dispose()
            c43Haken.Dispose()
        End Sub
        ''' <summary>
        ''' Ensures that each of the five tables in ds has a row the writers can read. The two
        ''' common tables need any row at all. The three form tables need a row whose
        ''' JigyoYoshikiKbn matches gyouBan. Any missing row is created with the keys from
        ''' UserContext and merged back into ds.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet, ByVal gyouBan As Integer)

            '共通データ定義
            Dim data1 As New Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
            Dim data2 As New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
            '作業用データ定義
            Dim c43 As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data
            Dim c43Hihaken As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData
            Dim c43Haken As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HakenMeisaiData

            'データ設定
            data1.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            data2.Merge(ds.Tables("M_HtsBasicInfo"))
            c43.Merge(ds.Tables("M_HtsC06x05x03x02"))
            c43Hihaken.Merge(ds.Tables("M_HtsC06x05x03x02HihakenMeisai"))
            c43Haken.Merge(ds.Tables("M_HtsC06x05x03x02HakenMeisai"))

            ' The common tables are checked only for emptiness, not by gyouBan, because one row
            ' serves both pages.
            If 0 = data1.M_CmmKomonsakiInfo.Count Then
                Dim row1 As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = data1.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                row1.JimushoID = UserContext.JimushoID
                row1.NaibuID = UserContext.Komonsaki.NaibuID
                data1.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row1)
            End If

            If 0 = data2.M_HtsBasicInfo.Count Then
                Dim row1 As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData.M_HtsBasicInfoRow = data2.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                row1.JimushoID = UserContext.JimushoID
                row1.NaibuID = UserContext.Komonsaki.NaibuID
                data2.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row1)
            End If

            ' The filter is built as text. For gyouBan 1 it reads JigyoYoshikiKbn = '1', which
            ' compares the column against the string form of the number.
            If 0 = c43.M_HtsC06x05x03x02.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'").Length Then
                Dim row1 As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data.M_HtsC06x05x03x02Row = c43.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
                row1.JimushoID = UserContext.JimushoID
                row1.NaibuID = UserContext.Komonsaki.NaibuID
                row1.JigyoYoshikiKbn = gyouBan.ToString
                c43.M_HtsC06x05x03x02.AddM_HtsC06x05x03x02Row(row1)
            End If

            If 0 = c43Hihaken.M_HtsC06x05x03x02HihakenMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'").Length Then
                Dim row1 As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow = c43Hihaken.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
                row1.JimushoID = UserContext.JimushoID
                row1.NaibuID = UserContext.Komonsaki.NaibuID
                row1.JigyoYoshikiKbn = gyouBan.ToString
                ' A created detail row gets MeisaiID 0. The detail writers then find at least one
                ' row and print it as entry (01) with whatever defaults the row holds.
                row1.MeisaiID = 0
                c43Hihaken.M_HtsC06x05x03x02HihakenMeisai.AddM_HtsC06x05x03x02HihakenMeisaiRow(row1)
            End If

            If 0 = c43Haken.M_HtsC06x05x03x02HakenMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'").Length Then
                Dim row1 As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow = c43Haken.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
                row1.JimushoID = UserContext.JimushoID
                row1.NaibuID = UserContext.Komonsaki.NaibuID
                row1.JigyoYoshikiKbn = gyouBan.ToString
                row1.MeisaiID = 0
                c43Haken.M_HtsC06x05x03x02HakenMeisai.AddM_HtsC06x05x03x02HakenMeisaiRow(row1)
            End If


            ' Merging back into ds is what makes the created rows visible to EditDataSet, which
            ' reads the same info.Data. Without this step the header writer's Select(0) would find
            ' no row for a new gyouBan.
            ds.Merge(data1.M_CmmKomonsakiInfo)
            ds.Merge(data2.M_HtsBasicInfo)
            ds.Merge(c43.M_HtsC06x05x03x02)
            ds.Merge(c43Hihaken.M_HtsC06x05x03x02HihakenMeisai)
            ds.Merge(c43Haken.M_HtsC06x05x03x02HakenMeisai)

            '作業用データの解放
            data1.Dispose()
            data2.Dispose()
            c43.Dispose()
            c43Hihaken.Dispose()
            c43Haken.Dispose()
        End Sub

        '共通データ編集
        Private Sub EditDataSetC05x03x02(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal common As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData, ByVal c06x05x03x02 As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data, ByVal htsBasic As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData, ByVal info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem, ByVal gyouBan As Integer)

            Dim isKoyuMu As Boolean = False

            '事業所要式別（労）判定
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            '和暦違い対応(add start)
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            '先頭へ"右寄せ"付加
            Select Case info.ReportSyurui
                ' Only these four ReportSyurui values set WR-YOUTO. Any other value leaves the
                ' field as the form supplies it.
                Case Framework.Report.Engine.ReportSyurui.Hikae : report.Text("WR-YOUTO", "控用")
                Case Framework.Report.Engine.ReportSyurui.JimushoHikae : report.Text("WR-YOUTO", "事務所控用")
                Case Framework.Report.Engine.ReportSyurui.Teisyutsu1 : report.Text("WR-YOUTO", "提出用写")
                Case Framework.Report.Engine.ReportSyurui.Teisyutu : report.Text("WR-YOUTO", "提出用")
            End Select

            Dim InputData As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data.M_HtsC06x05x03x02Row

            ' The row is taken by JigyoYoshikiKbn, so its position in the table does not matter.
            ' CheckDataSet makes sure a row exists for this gyouBan.
            InputData = CType(c06x05x03x02.M_HtsC06x05x03x02.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'")(0), Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data.M_HtsC06x05x03x02Row)

            ' This pattern and the one two lines below end in 0, while the remuneration total's
            ' pattern ends in #. As .NET custom numeric formats, that means a zero payment total
            ' shows as 0, but a zero remuneration total shows nothing.
            ReportText(report, "WA-C060-532-M-SIHARAI-KEI", HtsReportCommon.NRSetFormat(InputData.HakenmotoShiharaiTotal, "#,###,###,###,##0", 19, True))
            ReportText(report, "WA-C060-532-HOSYU-KEI", HtsReportCommon.NRSetFormat(InputData.NHakensakiRodoHoshuKyuyoTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-532-S-SIHARAI-KEI", HtsReportCommon.NRSetFormat(InputData.HakensakiShiharaiTotal, "#,###,###,###,##0", 19, True))

            InputData = Nothing

            ' Only the e-Tax output gets these fields. Each date becomes an eight-digit
            ' year-month-day string with zero padding, for example month 4 is written as 04.
            If Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then

                'e-Tax用の自由設定を行う
                ReportText(report, "DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat((UserContext.Komonsaki.FromJigyoNendo.Year), "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))   '始期年月日
                ReportText(report, "DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat((UserContext.Komonsaki.ToJigyoNendo.Year), "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))   '終期年月日
            End If

        End Sub
        '派遣労働者 派遣元の情報
        Private Sub EditDataSetC05x03x02Hihaken( _
                    ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase _
                  , ByVal c06x05x03x02 As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data _
                  , ByVal c06x05x03x02hakenmoto As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData _
                  , ByVal gyouBan As Integer)

            '*****************	
            '日雇以外の　直接雇用労働者
            '*****************	

            Dim MeisaiID As Integer
            Dim mdr As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow
            ' Rows for this gyouBan are sorted by MeisaiID. The field suffix comes from the local
            ' counter, not from the MeisaiID column, so gaps or a start at 0 in MeisaiID still
            ' fill slots (01), (02) and so on without holes.
            For Each mdr In c06x05x03x02hakenmoto.M_HtsC06x05x03x02HihakenMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'", "MeisaiID")
                With mdr
                    ' MeisaiID here is the local counter, which starts at 0 by default. The first
                    ' row writes to the fields ending in (01).
                    ReportText(report, "WA-C060-532-M-MEI" & "(" & (MeisaiID + 1).ToString("00") & ")", .HakenmotoName)
                    ReportText(report, "WA-C060-532-M-SYOZAI" & "(" & (MeisaiID + 1).ToString("00") & ")", .HakenmotoAddress)
                    ReportText(report, "WA-C060-532-M-SIHARAI" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakenmotoShiharaiGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-C060-532-M-HAKEN-NIN" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakenmotoRodoNin, "######0", 7, False))

                    ' The hours field is 10 characters wide. Below 1,000,000 the grouped pattern
                    ' fits, for example 999,999.99 is 10 characters. At 1,000,000 or above the
                    ' grouping would need 12 characters (1,000,000.00), so the ungrouped
                    ' 1000000.00 is used instead.
                    If Convert.ToDouble(.HakenmotoRodoTime) < 1000000 Then
                        ReportText(report, "WA-C060-532-M-HAKEN-JI" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakenmotoRodoTime, "###,##0.00", 10, False))
                    Else
                        ReportText(report, "WA-C060-532-M-HAKEN-JI" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakenmotoRodoTime, "#####0.00", 10, False))
                    End If

                    ' The note goes to the UKE-BIKOU field, while the other writer fills
                    ' MOTO-BIKOU from its own table.
                    ReportText(report, "WA-C060-532-UKE-BIKOU" & "(" & (MeisaiID + 1).ToString("00") & ")", .HakenmotoBiko2)
                End With
                ' The counter advances once per printed row. Nothing limits it to the number of
                ' slots the form has.
                MeisaiID += 1
            Next

        End Sub
        '派遣労働者 派遣先の情報
        Private Sub EditDataSetC05x03x02Haken( _
                    ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase _
                  , ByVal c06x05x03x02 As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02Data _
                  , ByVal c06x05x03x02hakensaki As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HakenMeisaiData _
                  , ByVal gyouBan As Integer)

            '*****************	
            '日雇以外の　直接雇用労働者
            '*****************	

            Dim MeisaiID As Integer = 0
            Dim mdr As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow
            ' Works the same way as the other detail writer, but reads the other detail table. It
            ' fills two amount columns per row: remuneration and payment.
            For Each mdr In c06x05x03x02hakensaki.M_HtsC06x05x03x02HakenMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'", "MeisaiID")
                With mdr
                    ReportText(report, "WA-C060-532-S-MEI" & "(" & (MeisaiID + 1).ToString("00") & ")", .HakensakiName)
                    ReportText(report, "WA-C060-532-S-SYOZAI" & "(" & (MeisaiID + 1).ToString("00") & ")", .HakensakiAddress)
                    ReportText(report, "WA-C060-532-HOSYU" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakensakiRodoHoshuKyuyoGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-C060-532-S-SIHARAI" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakensakiShiharaiGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-C060-532-S-NIN" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakensakiRodoNin, "######0", 7, False))

                    ' Uses the same 10-character width rule as the other writer: grouped below
                    ' 1,000,000, ungrouped from there up.
                    If Convert.ToDouble(.HakensakiRodoTime) < 1000000 Then
                        ReportText(report, "WA-C060-532-S-HAKEN-JI" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakensakiRodoTime, "###,##0.00", 10, False))
                    Else
                        ReportText(report, "WA-C060-532-S-HAKEN-JI" & "(" & (MeisaiID + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.HakensakiRodoTime, "#####0.00", 10, False))
                    End If

                    ReportText(report, "WA-C060-532-MOTO-BIKOU" & "(" & (MeisaiID + 1).ToString("00") & ")", .Biko)
                End With

                MeisaiID += 1
            Next

        End Sub


#End Region

#Region " 帳票編集 "
		''' <summary>
		''' Reads M_HtsBasicInfo(0) before CheckDataSet has run, so info.Data must already hold at
		''' least one basic-info row here.
		''' </summary>
		Public Overrides Sub OutputEdit(ByVal Report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem)

			Dim data0 As New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
			data0.Merge(info.Data.Tables("M_HtsBasicInfo"))

			Dim startIndex As Integer = 1
			Dim endIndex As Integer = 0

			' The loop runs from endIndex to startIndex. When JigyoYoshikiKbn is "0" it runs 0 To
			' 0 (the 1go page only). When DenkiKyokyuGyoKbn is set it runs 1 To 1 (the 3go page
			' only). Otherwise it runs 0 To 1, and both pages are printed in that order.
			If data0.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
				startIndex = 0
				endIndex = 0

			ElseIf data0.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
				startIndex = 1
				endIndex = 1
			Else
				startIndex = 1
				endIndex = 0

			End If

			For gyouBan As Integer = endIndex To startIndex
				Try
                    ' Must come before EditDataSet, which depends on the rows this call adds to
                    ' info.Data.
                    CheckDataSet(info.Data, gyouBan)
                    If Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
                        ' For e-Tax, each gyouBan opens its own form. Printed output uses the
                        ' single HTC65320_2 form, and the variant is picked later through the
                        ' Visible calls.
                        If gyouBan = 0 Then

                            Report.FormOpen("HTC65320_2_Dai1Go", False)
                        Else
                            Report.FormOpen("HTC65320_2_Dai3Go", False)
                        End If
                        Report.LayerSet("A,B")
                    Else
                        ' Only Gozen and Gogo open a form on the printed path. For other
                        ' PrintSyurui values nothing is opened, but the Finally block still calls
                        ' FormClose.
                        Select Case Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui
                            Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Gozen, Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Gogo
                                Report.FormOpen("HTC65320_2", False)
                                Report.LayerSet("A,B")
                        End Select
                    End If

                    ' Runs after the form is open and the layers are set, and before any field is
                    ' written.
                    PositionSetting(Report, info)
                    EditDataSet(Report, info, gyouBan)
                Finally
                    ' Closing in Finally keeps form opens and closes paired even when editing
                    ' throws, before the exception leaves the loop.
                    Report.FormClose()
                End Try
            Next

		End Sub

#End Region
		''' <summary>
		''' Passes the value straight to report.Text. It exists so that the field writes in this
		''' class go through one place.
		''' </summary>
		Private Sub ReportText(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal objname As String, ByVal value As Object)
			report.Text(objname, value)
		End Sub

	End Class
End Namespace

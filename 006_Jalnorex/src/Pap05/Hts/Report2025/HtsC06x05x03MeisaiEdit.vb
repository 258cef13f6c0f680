' Prints detail pages for the rows of a typed table assigned through the C06x05x03Meisai property,
' starting at row index 9, with 29 rows per page. OutputEdit works out the page count and then
' opens one form per page. Each page gets a header with the business-year dates and the name, its
' slice of detail rows, and a subtotal of those rows. The page counter is an instance field, and
' it is also passed to the detail writer to pick the row slice.
Namespace Pap05.Hts.Report2025
    <Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> Public Class HtsC06x05x03MeisaiEdit
        Inherits Jalnorex.Pap05.Framework.Report.Engine.EditBase
        ''' <summary>
        ''' These two values drive the page count in OutputEdit. The detail writer uses the literals
        ''' 8 and 29 instead, so both places must agree.
        ''' </summary>
        Private PAGE_DETAIL_COUNTN As Integer = 29
        Private PAGE_DETAIL_COUNTN_FIRST As Integer = 9

        ''' <summary>
        ''' Must be assigned through C06x05x03Meisai before OutputEdit runs, because the row count
        ''' is read first.
        ''' </summary>
        Private m_C06x05x03Meisai As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03MeisaiData

        Private pagecnt As Integer = 0
        Private maxpage As Integer = 0

        Friend Property C06x05x03Meisai() As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03MeisaiData
            Get
                Return Me.m_C06x05x03Meisai
            End Get
            Set(ByVal Value As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03MeisaiData)
                Me.m_C06x05x03Meisai = Value
            End Set
        End Property
        Public Overrides Sub OutputEdit(ByVal Report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem)

            '横様式1・2号の時
            Dim m_count As Integer = 0

            ' For example, 40 rows leave 31 after the first 9. 31 \ 29 is 1 with remainder 2, so
            ' maxpage becomes 2. With 9 or fewer rows, maisu is zero or negative, Mod gives zero
            ' or a negative value, and no page is printed.
            Dim maisu As Integer = m_C06x05x03Meisai.M_HtsC06x05x03Meisai.Count - Me.PAGE_DETAIL_COUNTN_FIRST
            Me.maxpage = maisu \ Me.PAGE_DETAIL_COUNTN
            If maisu Mod Me.PAGE_DETAIL_COUNTN > 0 Then
                Me.maxpage += 1
            End If

            Dim data3 As New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
            data3.Merge(info.Data.Tables("M_HtsBasicInfo"))
            Dim ChihoYoshikiSelectKbn As Boolean
            ChihoYoshikiSelectKbn = Not data3.M_HtsBasicInfo(0).ChihoYoshikiSelectKbn
            pagecnt = 1
            While pagecnt <= Me.maxpage
                Report.FormOpen("HTC65302", False)
                Try
                    ' The layer is set right after the form opens, before positions and text are
                    ' applied.
                    Me.SetLayer(Report)
                    PositionSetting(Report, info, "HtsC06x05x03EditControl")
                    Me.OutputPage(Report, info, Me.pagecnt)
                Finally
                    Report.FormClose()
                End Try
                Me.pagecnt += 1
            End While
        End Sub

        Private Sub OutputPage(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem, ByVal pagecnt As Integer)

            Dim CmmKomonsakiinfoData As New Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
            CmmKomonsakiinfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            Call OutPutPageHtsC06x05x03MeisaiHeader(report, CmmKomonsakiinfoData)
            Call OutPutPageHtsC06x05x03MeisaiDetail(report, pagecnt)

            CmmKomonsakiinfoData.Dispose()
        End Sub

        Private Sub OutPutPageHtsC06x05x03MeisaiHeader(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal common As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData)

            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            ' Only the year fields use the WakuAri variant. Era, month and day use
            ' CreateDateStringYmd.
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' The corporate number is written only when the start of the business year is on or
            ' after the date literal. It reads the first M_CmmKomonsakiInfo row, which must
            ' therefore exist.
            If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
            End If

        End Sub

        Private Function OutPutPageHtsC06x05x03MeisaiDetail(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal pagecnt As Integer) As Integer

            Dim shurui As Integer = 1


            Dim sIndex As Integer
            ' Page 1 covers indexes 9 to 37 and page 2 covers 38 to 66. With 40 rows, page 2 stops
            ' at index 39, after the row-count check below.
            sIndex = 8 + 1 + 29 * (pagecnt - 1)
            Dim maxIndex As Integer = 8 + 29 * pagecnt


            Dim gokeis As Decimal

            ' Stops at whichever comes first: the page's last index or the table's last row.
            While Not (sIndex > maxIndex Or sIndex > C06x05x03Meisai.M_HtsC06x05x03Meisai.Count - 1)
                OutoutDetailRow(report, shurui, C06x05x03Meisai.M_HtsC06x05x03Meisai(sIndex))
                ' Sums KyuyoGaku only over the rows printed on this page. The value starts at zero
                ' on each call, so KyuyoSubShokei is a per-page subtotal.
                gokeis += C06x05x03Meisai.M_HtsC06x05x03Meisai(sIndex).KyuyoGaku
                sIndex += 1
                ' Numbers the form slots from 1 on every page, so the field suffixes run (01) to
                ' (29) no matter which rows are shown.
                shurui += 1
            End While

            report.Text("KyuyoSubShokei", HtsReportCommon.NRSetFormat(gokeis, "#,###,###,###,###", 19, True))


            Return sIndex

        End Function


        ''' <summary>
        ''' Gozen leaves the layers as the form opened them. Gogo selects layers A and C. Any other
        ''' PrintSyurui value also leaves them unchanged.
        ''' </summary>
        Private Sub SetLayer(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase)
            Select Case Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui
                Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Gozen : Return
                Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Gogo : report.LayerSet("A,C")
            End Select
        End Sub


        Private Enum MeisaiShurui
            Detail
            Shokei
        End Enum


        Private Sub OutoutDetailRow(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal detailid As Integer, ByVal rowMeisai As Jalnorex.Pap05.Hts.Data2025.HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow)
            ' The slot number is padded to two digits to match field names such as
            ' JigyoshoName(01).
            report.Text("JigyoshoName(" & detailid.ToString("00") & ")", rowMeisai.NJigyoshoName)
            report.Text("Address(" & detailid.ToString("00") & ")", rowMeisai.NAddress)
            report.Text("KimatsuJugyosha(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NKimatsuJugyosha, "###,###", 7, False))
            report.Text("KyuyoGaku(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("Biko(" & detailid.ToString("00") & ")", rowMeisai.NBiko)
        End Sub

    End Class
End Namespace

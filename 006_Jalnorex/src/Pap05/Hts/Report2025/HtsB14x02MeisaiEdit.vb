' Prints the regrouped detail rows from B14Meisai onto pages of form Corhte21. OutputEdit keeps a
' 0-based row index. While rows remain, it opens a form, sets layers and positions, lets
' OutputPage fill the page and closes the form. Each page returns the index where the next page
' must start. Up to 40 rows go on a page, each printed as a title, detail or subtotal line as
' decided by GetMeisaiShurui, and B14Meisai must be set before OutputEdit runs.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' （別表第二）寄附金控除額の内訳明細書(付表)明細
    ''' </summary>
    <ClassVersionAttribute("1.6.1")> _
    Public Class HtsB14x02MeisaiEdit
        Inherits Framework.Report.Engine.EditBase


        ''' <summary>
        ''' Maximum rows per page. Row positions 1 to 40 become the two-digit field suffixes 01 to
        ''' 40.
        ''' </summary>
        Private PAGE_DETAIL_COUNTN As Integer = 40

        ''' <summary>
        ''' Set by HtsB14x02EditControl to the regrouped dataset; this class only reads it.
        ''' </summary>
        Private m_B14Meisai As Data2025.HtsB14x02MeisaiData
        Friend Property B14Meisai() As Data2025.HtsB14x02MeisaiData
            Get
                Return m_B14Meisai
            End Get
            Set(ByVal value As Data2025.HtsB14x02MeisaiData)
                m_B14Meisai = value
            End Set
        End Property

        ''' <summary>
        ''' 帳票編集処理
        ''' </summary>
        ''' <param name="Report">エンジンのインスタンス</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

            Dim meisaiid As Integer = 0

            ' meisaiid is a row index into the table, not the MeisaiID column. The loop ends
            ' because each page consumes at least one row while any rows remain. With an empty
            ' table no form is opened.
            While ((B14Meisai.M_HtsB14x02Meisai.Count - 1) >= meisaiid)

                Report.FormOpen("Corhte21", False)

                Try

                    SetLayer(Report)

                    '基本情報を出力
                    Me.PositionSetting(Report, info, "HtsB14x02EditControl")

                    'ページ出力
                    meisaiid = OutputPage(Report, info, meisaiid)

                Finally
                    ' FormClose sits in Finally, so the form opened above is closed even if
                    ' editing the page throws.
                    Report.FormClose()
                End Try

            End While
        End Sub

        ''' <summary>
        ''' Merges the client info table into a fresh dataset for each page and disposes it once the
        ''' page is written. Returns the row index the next page starts from.
        ''' </summary>
        Private Function OutputPage(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal meisaiid As Integer) As Integer
            Dim CmmKomonsakiInfoData As New Data2025.CmmKomonsakiInfoData
            CmmKomonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

            '固定値出力
            OutPutPageB14x02MeisaiHeader(report, CmmKomonsakiInfoData)

            'データ出力処理
            meisaiid = OutPutPageB14x02MeisaiDetail(report, meisaiid)

            CmmKomonsakiInfoData.Dispose()
            Return meisaiid
        End Function

        ''' <summary>
        ''' ヘッダー出力処理
        ''' </summary>
        ''' <param name="report">エンジンのインスタンス</param>
        ''' <remarks></remarks>
        Private Sub OutPutPageB14x02MeisaiHeader(ByVal report As EngineBase, ByVal common As Data2025.CmmKomonsakiInfoData)

            'タイトル
            report.Text("WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ' The fiscal period start and end dates and the client name are written on every page,
            ' because this runs once per opened form.
            report.Text("WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            ' The applicable-year text is written only when the e-Tax flag is set.
            If ReportCommonInfo.Instance.Etax Then
                'e-TaX用 適用年度自由欄
                report.Text("DEN-TEKIYONENDO", "令七・四・一")    '//2025.02.12_PV_OWA_8452
            End If

        End Sub

        ''' <summary>
        ''' With 45 rows starting at index 0, the first page prints indices 0 to 39 in rows 1 to 40
        ''' and returns 40. The second page prints 40 to 44 in rows 1 to 5 and returns 45, which
        ''' ends OutputEdit's loop.
        ''' </summary>
        Private Function OutPutPageB14x02MeisaiDetail(ByVal report As EngineBase, ByVal meisaiId As Integer) As Integer

            Dim row As Integer = 1
            ' Stops at the end of the table or after row 40, whichever comes first, so a group can
            ' be split across pages.
            While (((B14Meisai.M_HtsB14x02Meisai.Count - 1) >= meisaiId) AndAlso (PAGE_DETAIL_COUNTN >= row))

                Select Case (GetMeisaiShurui(meisaiId))
                    Case MeisaiShurui.Title
                        ' A title row has a null MeisaiKbn, so the label set is taken from the row
                        ' after it. CreateMeisaiData always places at least two detail rows after
                        ' a header, so meisaiId + 1 exists and carries the group's MeisaiKbn.
                        OutoutTitleRow(report, row, B14Meisai.M_HtsB14x02Meisai(meisaiId + 1).MeisaiKbn)
                    Case MeisaiShurui.Detail
                        OutoutDetailRow(report, row, B14Meisai.M_HtsB14x02Meisai(meisaiId))
                    Case MeisaiShurui.Shokei
                        OutoutShokeiRow(report, row, B14Meisai.M_HtsB14x02Meisai(meisaiId))
                End Select

                row += 1
                meisaiId += 1
            End While

            Return meisaiId
        End Function

        ''' <summary>
        ''' For Tehon, layers A, B and C are selected. For Original and any other PrintSyurui value,
        ''' no layer call is made.
        ''' </summary>
        Private Sub SetLayer(ByVal report As Framework.Report.Engine.EngineBase)
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.Original
                    '原本の場合、原本の処理レイヤーのみ出力する
                Case PrintSyurui.Tehon
                    '手引の場合、手控・手引の処理レイヤーのみ出力する
                    report.LayerSet("A,B,C")
            End Select
        End Sub
        ''' <summary>
        ''' データ
        ''' </summary>
        ''' <param name="meisaiid"></param>
        ''' <remarks></remarks>
        Private Function GetMeisaiShurui(ByVal meisaiid As Integer) As MeisaiShurui

            Dim result As MeisaiShurui

            Dim r As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = B14Meisai.M_HtsB14x02Meisai(meisaiid)

            ' The order of checks matters: any non-null MeisaiKbn means a detail line. Only among
            ' null-MeisaiKbn rows does the name 小計 separate a subtotal from a title.
            If Not r.IsMeisaiKbnNull Then
                Return MeisaiShurui.Detail
            End If

            If r.IsMeisaiKbnNull AndAlso (r.ShiteiKifusakiOrJutakushaName = "小計") Then
                Return MeisaiShurui.Shokei
            End If

            If r.IsMeisaiKbnNull AndAlso (r.ShiteiKifusakiOrJutakushaName <> "小計") Then
                Return MeisaiShurui.Title
            End If

            Return result
        End Function

        ''' <summary>
        ''' Writes column captions into the -K label fields of the given row. The wording differs
        ''' for MeisaiKbn 0, 1 and 2, and any other value writes nothing.
        ''' </summary>
        Private Sub OutoutTitleRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal meisaiKbn As String)
            Select Case meisaiKbn
                Case "0"
                    report.Text("ShiteiKifuOrShishutsuDate(" & detailid.ToString("00") & ")-K", "寄附した日")
                    report.Text("ShiteiKifusakiOrJutakushaName(" & detailid.ToString("00") & ")-K", "寄附先")
                    report.Text("ShiteiAddress(" & detailid.ToString("00") & ")-K", "告示番号")
                    report.Text("ShiteiShitoOrShintakuName(" & detailid.ToString("00") & ")-K", "寄附金の使途")
                    report.Text("KifuGaku（" & detailid.ToString("00") & "）-K", "寄附金額")

                Case "1"
                    report.Text("ShiteiKifuOrShishutsuDate(" & detailid.ToString("00") & ")-K", "寄附した日又は支出した日")
                    report.Text("ShiteiKifusakiOrJutakushaName(" & detailid.ToString("00") & ")-K", "寄附先又は受託者")
                    report.Text("ShiteiAddress(" & detailid.ToString("00") & ")-K", "所在地")
                    report.Text("ShiteiShitoOrShintakuName(" & detailid.ToString("00") & ")-K", "寄附金の使途又は認定" & vbCrLf & "特定公益信託の名称")
                    report.Text("KifuGaku（" & detailid.ToString("00") & "）-K", "寄附金額又は支出金額")

                Case "2"
                    report.Text("ShiteiKifuOrShishutsuDate(" & detailid.ToString("00") & ")-K", "支出した日")
                    report.Text("ShiteiKifusakiOrJutakushaName(" & detailid.ToString("00") & ")-K", "受託者")
                    report.Text("ShiteiAddress(" & detailid.ToString("00") & ")-K", "所在地")
                    report.Text("ShiteiShitoOrShintakuName(" & detailid.ToString("00") & ")-K", "特定公益信託の名称")
                    report.Text("KifuGaku（" & detailid.ToString("00") & "）-K", "支出金額")

            End Select
        End Sub

        ''' <summary>
        ''' Fields are addressed by name plus the two-digit row number; row 7, for example, writes
        ''' ShiteiAddress(07). The date goes through HtsReportCommon.CreateDateString, and the
        ''' amount through HtsReportCommon.NRSetFormat with a digit-grouping pattern.
        ''' </summary>
        Private Sub OutoutDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowMeisai As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow)
            report.Text("ShiteiKifuOrShishutsuDate(" & detailid.ToString("00") & ")", HtsReportCommon.CreateDateString(rowMeisai.NShiteiKifuOrShishutsuDate, False, False))
            report.Text("ShiteiKifusakiOrJutakuShaName(" & detailid.ToString("00") & ")", rowMeisai.ShiteiKifusakiOrJutakushaName)
            report.Text("ShiteiAddress(" & detailid.ToString("00") & ")", rowMeisai.ShiteiAddress)
            report.Text("ShiteiShitoOrShintakuName(" & detailid.ToString("00") & ")", rowMeisai.ShiteiShitoOrShintakuName)
            report.Text("KifuGaku(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NKifuGaku, "#,###,###,###,###", 19, False))
        End Sub

        ''' <summary>
        ''' Writes empty strings to the date, address and purpose fields of its row and prints only
        ''' the name and the amount.
        ''' </summary>
        Private Sub OutoutShokeiRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowMeisai As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow)
            report.Text("ShiteiKifuOrShishutsuDate(" & detailid.ToString("00") & ")", "")
            report.Text("ShiteiKifusakiOrJutakuShaName(" & detailid.ToString("00") & ")", rowMeisai.ShiteiKifusakiOrJutakushaName)
            report.Text("ShiteiAddress(" & detailid.ToString("00") & ")", "")
            report.Text("ShiteiShitoOrShintakuName(" & detailid.ToString("00") & ")", "")
            report.Text("KifuGaku(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NKifuGaku, "#,###,###,###,###", 19, False))
        End Sub

        ''' <summary>
        ''' The three kinds of line GetMeisaiShurui assigns. They correspond to the header, detail
        ''' and subtotal rows appended by HtsB14x02EditControl.
        ''' </summary>
        Private Enum MeisaiShurui
            Title
            Detail
            Shokei
        End Enum

    End Class


End Namespace

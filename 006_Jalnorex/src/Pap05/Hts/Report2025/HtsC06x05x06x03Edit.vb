' Fills one or two pages of a report form from typed data held in the caller's OutputInfoItem.
' OutputEdit reads the basic-info row to decide which row indexes, 0 and 1, to print. For each
' index it may open a form, depending on the e-Tax flag, the print kind and whether the client's
' fiscal year starts on or after 2025/04/01. It then hands the engine to PositionSetting and
' EditDataSet and closes the form. EditDataSet re-merges three source tables and writes each value
' into a named engine field, adding yyyyMMdd date fields only for e-Tax output.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
Public Class HtsC06x05x06x03Edit
    Inherits EditBase

    ''' <summary>
    ''' Chooses the index range from M_HtsBasicInfo row 0 and runs one open, fill and close cycle
    ''' per index, in ascending order.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Dim board As New HtsBasicInfoData
        ' Merged into a fresh typed dataset only to read row 0; an empty M_HtsBasicInfo table
        ' makes the index below fail before any form is opened.
        board.Merge(info.Data.Tables("M_HtsBasicInfo"))
        ' The loop runs from bodyTo up to bodyFrom, so bodyTo is the first index and bodyFrom the
        ' last; these defaults are overwritten in every branch below.
        Dim bodyFrom As Integer = 1
        Dim bodyTo As Integer = 0

        ' There are three outcomes. JigyoYoshikiKbn "0" gives 0 to 0, one page for row 0.
        ' Otherwise DenkiKyokyuGyoKbn True gives 1 to 1, one page for row 1. Otherwise the range
        ' is 0 to 1, two pages, row 0 then row 1.
        If board.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            bodyFrom = 0
            bodyTo = 0
        Else
            If board.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                bodyFrom = 1
                bodyTo = 1
            Else
                bodyFrom = 1
                bodyTo = 0
            End If
        End If

        ' Set only after the form has been opened, so the Catch closes a form only when one is
        ' open; a failure inside FormOpen or LayerSet is rethrown without a close.
        Dim editing As Boolean = False

        For ii As Integer = bodyTo To bodyFrom
            Try

                ' ReportCommonInfo.Instance is shared state read again on each pass; in e-Tax mode
                ' the loop index alone picks the first or third form variant.
                If ReportCommonInfo.Instance.Etax Then
                    '0(一)の場合
                    If ii = 0 Then
                        ' The form generation is picked by the client's fiscal-year start. A year
                        ' starting 2025/04/01 or later opens the plain name, while one starting
                        ' 2025/03/31 or earlier opens the _220 name. The same cut-off is repeated
                        ' in each branch below.
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            Report.FormOpen("HTC65630_Dai1Go", False)

                        Else
                            Report.FormOpen("HTC65630_Dai1Go_220", False)
                        End If

                        '2(三)の場合
                    Else
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            Report.FormOpen("HTC65630_Dai3Go", False)
                        Else
                            Report.FormOpen("HTC65630_Dai3Go_220", False)
                        End If
                    End If
                Else
                    ' Outside e-Tax mode only the Edit print kind opens a form in this method.
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.Edit
                            '保存用の場合
                            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                                Report.FormOpen("HTC65630_2", False)

                            Else
                                Report.FormOpen("HTC65630", False)
                            End If
                            ' Layers A and B are both enabled on the saved form; the e-Tax forms
                            ' get no layer call.
                            Report.LayerSet("A,B")

                        Case Else
                            '印刷用の場合
                            'ソースのみの場合、eTaxから印刷する場合

                    End Select
                End If

                editing = True

                'EditDataSet1枚分の編集を行う
                PositionSetting(Report, info)
                ' The loop index doubles as the row index into M_HtsC06x05x06x03, so that table
                ' needs a row at position 1 whenever index 1 is printed.
                EditDataSet(Report, info, ii)

                ' Each page is closed before the next pass opens another, so at most one form is
                ' open at a time.
                Report.FormClose()

                ' Cleared after a successful close, so a failure before the next page's form is
                ' open does not close again.
                editing = False

            Catch ex As Exception
                If editing = True Then
                    Report.FormClose()
                End If
                ' Rethrown after cleanup, so a failure on the first page stops the loop and the
                ' second page is not produced.
                Throw ex
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Fills the currently open form from the C table row at gyouBan, which is 0 or 1 as called
    ''' from OutputEdit, together with row 0 of the basic-info and B06x07 tables.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)

        ' Fresh typed datasets are built on every call and the source tables merged into them, so
        ' each page reads its own copies of the rows rather than the ones OutputEdit merged.
        Dim cData As New HtsC06x05x06x03Data
        Dim bData As New HtsBasicInfoData
        Dim dataB06x07 As New HtsB06x07Data

        'データをマージする
        cData.Merge(info.Data.Tables("M_HtsC06x05x06x03"))
        bData.Merge(info.Data.Tables("M_HtsBasicInfo"))
        dataB06x07.Merge(info.Data.Tables("M_HtsB06x07"))

        ' Indexing by gyouBan ties row 0 to the first-form layout and row 1 to the third-form
        ' layout chosen below. A missing row raises an exception, which OutputEdit handles by
        ' closing the form and rethrowing.
        Dim cRow As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = cData.M_HtsC06x05x06x03(gyouBan)
        Dim bRow As HtsBasicInfoData.M_HtsBasicInfoRow = bData.M_HtsBasicInfo(0)
        Dim b6x7Row As HtsB06x07Data.M_HtsB06x07Row = dataB06x07.M_HtsB06x07(0)

        '様式部
        report.Visible("JigyoYoshiki-1go", gyouBan = 0)
        ' Exactly one of the two layout headings is shown for index 0 or 1; any other index would
        ' hide both.
        report.Visible("JigyoYoshiki-3go", gyouBan = 1)

        ' Inside the With block the dot-prefixed members refer to cRow; values from other rows or
        ' from UserContext are named in full. The fiscal-year start and end are each split into
        ' three fields with the helper's "ggy", "m" and "d" patterns.
        With cRow

            '事業主氏名、所在地
            'タイトル部

            report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            report.Text("KomonsakiName", UserContext.Komonsaki.Name)

            ' Only the four listed report kinds set InsatsuYoto; any other kind leaves that field
            ' untouched.
            Select Case info.ReportSyurui
                Case ReportSyurui.Control
                    report.Text("InsatsuYoto", "控用")
                Case ReportSyurui.JimusyoControl
                    report.Text("InsatsuYoto", "事務所控用")
                Case ReportSyurui.Shasen
                    report.Text("InsatsuYoto", "提出用写")
                Case ReportSyurui.Teisyutu
                    report.Text("InsatsuYoto", "提出用")
            End Select

            report.Text("KimatsuShihonkinGaku", HtsReportCommon.NRSetFormat(.KimatsuShihonkinGaku, "#,###,###,###,###", 19, True))
            ' The employee count comes from the B06x07 row, not from cRow, even though it sits
            ' inside the With block.
            report.Text("KimatsuJughoinSu", HtsReportCommon.NRSetFormat(b6x7Row.KimatsujugyoinSu, "#,###,###,###,###", 19, True))

            ' The flag text is written only when TekiyoKahiKbn is True; when it is False the field
            ' keeps whatever the form already has.
            If .TekiyoKahiKbn Then
                report.Text("TekiyoKahiKbn", "可")
            End If

            report.Text("KeizokuKoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.KeizokuKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("KeizokuKoyoshaHikakkuKyuyoGaku", HtsReportCommon.NRSetFormat(.KeizokuKoyoshaHikakkuKyuyoGaku, "#,###,###,###,###", 19, True))
            ' Under .NET custom numeric formatting, a mask ending in 0 renders zero as "0" and one
            ' ending in # renders it as nothing. The increase amounts and totals here use the 0
            ' ending, while the plain amount fields use the # ending.
            report.Text("KeizokuKoyoshaKyuyoShikyuZokaGaku", HtsReportCommon.NRSetFormat(.KeizokuKoyoshaKyuyoShikyuZokaGaku, "#,###,###,###,##0", 19, True))
            ' Rates use a five-decimal mask in a width of 11; under .NET formatting a value of
            ' 0.0312 would read 0.03120.
            report.Text("KeizokuKoyoshaKyuyoShikyuZokaRate", HtsReportCommon.NRSetFormat(.KeizokuKoyoshaKyuyoShikyuZokaRate, "0.00000", 11, True))
            report.Text("KoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.KoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoshaHikakkuKyuyoGaku", HtsReportCommon.NRSetFormat(.KoyoshaHikakkuKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoshaKyuyoShikyuZokaGaku", HtsReportCommon.NRSetFormat(.KoyoshaKyuyoShikyuZokaGaku, "#,###,###,###,##0", 19, True))
            report.Text("KoyoshaKyuyoShikyuZokaRate", HtsReportCommon.NRSetFormat(.KoyoshaKyuyoShikyuZokaRate, "0.00000", 11, True))
            report.Text("ChoseiKoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.ChoseiKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("ChoseiHikakuKoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.ChoseiHikakuKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("ChoseiKoyoshaKyuyoShikyuZokaGaku", HtsReportCommon.NRSetFormat(.ChoseiKoyoshaKyuyoShikyuZokaGaku, "#,###,###,###,##0", 19, True))
            report.Text("KojoNewKoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.KojoNewKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("KokunaiKoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.KokunaiKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("KyuyoShiharaiKinGaku", HtsReportCommon.NRSetFormat(.KyuyoShiharaiKinGaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoAnteiJoseiKingaku", HtsReportCommon.NRSetFormat(.KoyoAnteiJoseiKingaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoshaKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.KoyoshaKyuyoShikyuGaku, "#,###,###,###,##0", 19, True))
            report.Text("ChoseiKoyoshaKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.ChoseiKoyoshaKyuyoShikyuGaku, "#,###,###,###,##0", 19, True))
            ' Comparison-period dates go through CreateDateString with both flags False, using the
            ' N-prefixed members rather than the raw date columns read in the e-Tax block.
            report.Text("HikakuJigyoNendoFrom", HtsReportCommon.CreateDateString(.NHikakuJigyoNendoFrom, False, False))
            report.Text("HikakuJigyoNendoTo", HtsReportCommon.CreateDateString(.NHikakuJigyoNendoTo, False, False))
            report.Text("HikakuKokunaiKyuyoShikyuGakuSoto", HtsReportCommon.NRSetFormat(.HikakuKokunaiKyuyoShikyuGakuSoto, "#,###,###,###,###", 19, True))
            report.Text("HikakuKokunaiKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.HikakuKokunaiKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
            report.Text("HikakuKyuyoShiharaiKinGakuSoto", HtsReportCommon.NRSetFormat(.HikakuKyuyoShiharaiKinGakuSoto, "#,###,###,###,###", 19, True))
            report.Text("HikakuKyuyoShiharaiKinGaku", HtsReportCommon.NRSetFormat(.HikakuKyuyoShiharaiKinGaku, "#,###,###,###,###", 19, True))
            report.Text("HikakuKoyoAnteiJoseiKingakuSoto", HtsReportCommon.NRSetFormat(.HikakuKoyoAnteiJoseiKingakuSoto, "#,###,###,###,###", 19, True))
            report.Text("HikakuKoyoAnteiJoseiKingaku", HtsReportCommon.NRSetFormat(.HikakuKoyoAnteiJoseiKingaku, "#,###,###,###,###", 19, True))

            ' The basic-info month count is printed beside the comparison-period month count only
            ' when that count is nonzero. With 0 months the first field stays empty, while the
            ' count itself still goes through the "##" mask.
            If .HikakuJigyoTsukisu <> 0 Then
                report.Text("JigyoNendoTsukiRoundUp1", HtsReportCommon.NRSetFormat(bRow.JigyoNendoTsukiRoundUp, "##", 2, False))
            End If

            report.Text("HikakuJigyoTsukisu", HtsReportCommon.NRSetFormat(.HikakuJigyoTsukisu, "##", 2, False))
            report.Text("HikakuKoyoshaKyuyoGaku", HtsReportCommon.NRSetFormat(.HikakuKoyoshaKyuyoGaku, "#,###,###,###,##0", 19, True))
            report.Text("KeizokuKoyoshaHikakuKyuyoGaku", HtsReportCommon.NRSetFormat(.KeizokuKoyoshaHikakuKyuyoGaku, "#,###,###,###,##0", 19, True))
            report.Text("ZenJigyoNendoJigyoNendoFrom", HtsReportCommon.CreateDateString(.NZenJigyoNendoJigyoNendoFrom, False, False))
            report.Text("ZenJigyoNendoJigyoNendoTo", HtsReportCommon.CreateDateString(.NZenJigyoNendoJigyoNendoTo, False, False))
            report.Text("TokuteiKikanJigyoNendoFrom", HtsReportCommon.CreateDateString(.NTokuteiKikanJigyoNendoFrom, False, False))
            report.Text("TokuteiKikanJigyoNendoTo", HtsReportCommon.CreateDateString(.NTokuteiKikanJigyoNendoTo, False, False))

            report.Text("TekiyoKoyoshaKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.TekiyoKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.ZenJigyoNendoKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
            report.Text("TokuteiKoyoshaKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.TokuteiKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
            report.Text("TekiyoKyuyoTashaShiharaiGaku", HtsReportCommon.NRSetFormat(.TekiyoKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenJigyoNendoKyuyoTashaShiharaiGaku", HtsReportCommon.NRSetFormat(.ZenJigyoNendoKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
            report.Text("TokuteiKyuyoTashaShiharaiGaku", HtsReportCommon.NRSetFormat(.TokuteiKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
            report.Text("TekiyoKoyoAnteiJoseiGaku", HtsReportCommon.NRSetFormat(.TekiyoKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenJigyoNendoKoyoAnteiJoseiGaku", HtsReportCommon.NRSetFormat(.ZenJigyoNendoKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
            report.Text("TokuteiKoyoAnteiJoseiGaku", HtsReportCommon.NRSetFormat(.TokuteiKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
            report.Text("TekiyoSashihikiGaku", HtsReportCommon.NRSetFormat(.TekiyoSashihikiGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenJigyoNendoSashihikiGaku", HtsReportCommon.NRSetFormat(.ZenJigyoNendoSashihikiGaku, "#,###,###,###,###", 19, True))
            report.Text("TokuteiSashihikiGaku", HtsReportCommon.NRSetFormat(.TokuteiSashihikiGaku, "#,###,###,###,###", 19, True))

            ' The same rule as for the comparison period, applied to the specified-period month
            ' count and the second copy of the basic-info value.
            If .TokuteiKikanJigyoNendoTsukisu <> 0 Then
                report.Text("JigyoNendoTsukiRoundUp2", HtsReportCommon.NRSetFormat(bRow.JigyoNendoTsukiRoundUp, "##", 2, False))
            End If
            report.Text("TokuteiKikanJigyoNendoTsukisu", HtsReportCommon.NRSetFormat(.TokuteiKikanJigyoNendoTsukisu, "##", 2, False))
            report.Text("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
            report.Text("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", HtsReportCommon.NRSetFormat(.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))

            report.Text("RodoshaHakenHoshuKyuyogaku", HtsReportCommon.NRSetFormat(.RodoshaHakenHoshuKyuyogaku, "#,###,###,###,###", 19, True))
            report.Text("RodoshaHakenHoshuKyuyogakuTotal", HtsReportCommon.NRSetFormat(.RodoshaHakenHoshuKyuyogakuTotal, "#,###,###,###,###", 19, True))
            report.Text("RodoshaHakenHakensakiShiharaiKingakuTotal", HtsReportCommon.NRSetFormat(.RodoshaHakenHakensakiShiharaiKingakuTotal, "#,###,###,###,###", 19, True))
            report.Text("RodoshaHakenShogaku", HtsReportCommon.NRSetFormat(.RodoshaHakenShogaku, "#,###,###,###,###", 19, True))
            report.Text("RodoshaHakenKojogaku", HtsReportCommon.NRSetFormat(.RodoshaHakenKojogaku, "#,###,###,###,###", 19, True))

            report.Text("HikazeiShotokukazeiJigyogaku", HtsReportCommon.NRSetFormat(.HikazeiShotokukazeiJigyogaku, "#,###,###,###,###", 19, True))
            report.Text("HikazeiShunyukazeiJigyogaku", HtsReportCommon.NRSetFormat(.HikazeiShunyukazeiJigyogaku, "#,###,###,###,###", 19, True))
            report.Text("HikazeiKojogaku", HtsReportCommon.NRSetFormat(.HikazeiKojogaku, "#,###,###,###,###", 19, True))
            ' Head counts use a nine-digit mask in a width of 13, unlike the nineteen-wide money
            ' fields.
            report.Text("HikazeiShotokukazeiJyugyoshasu", HtsReportCommon.NRSetFormat(.HikazeiShotokukazeiJyugyoshasu, "###,###,###", 13, True))
            report.Text("HikazeiShunyukazeiJyugyoshasu", HtsReportCommon.NRSetFormat(.HikazeiShunyukazeiJyugyoshasu, "###,###,###", 13, True))
            report.Text("HikazeiJyugyoshasu", HtsReportCommon.NRSetFormat(.HikazeiJyugyoshasu, "###,###,###", 13, True))
            report.Text("HoshuKyuyoGaku", HtsReportCommon.NRSetFormat(.HoshuKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoAnteiKoyoAnteiKojogaku", HtsReportCommon.NRSetFormat(.KoyoAnteiKoyoAnteiKojogaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoAnteiKojogakuChoseiRateBunshi", HtsReportCommon.NRSetFormat(.KoyoAnteiKojogakuChoseiRateBunshi, "#,###,###,###,###", 19, True))
            report.Text("KoyoAnteiKojogakuChoseiRateBunbo", HtsReportCommon.NRSetFormat(.KoyoAnteiKojogakuChoseiRateBunbo, "#,###,###,###,###", 19, True))
            report.Text("FukakachiKojogaku", HtsReportCommon.NRSetFormat(.FukakachiKojogaku, "#,###,###,###,###", 19, True))


            'e-taxのXML項目名を指定する
            If ReportCommonInfo.Instance.Etax Then

                ' e-Tax fields take dates as eight digits: the year, then the zero-padded month
                ' and day. A fiscal-year start of 2025/4/1 gives "2025" & "04" & "01" =
                ' "20250401".
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

                ' Typed DataRow properties throw when the column holds DBNull, so the comparison
                ' dates are read only after the Is...Null checks; a null date leaves its e-Tax
                ' field unset.
                If Not .IsHikakuJigyoNendoFromNull Then
                    report.Text("DEN-HikakuJigyoNendoFrom-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(.HikakuJigyoNendoFrom.Year, "####", 4, False) _
                                                                        & HtsReportCommon.NRSetFormat(.HikakuJigyoNendoFrom.Month, "00", 2, False) _
                                                                        & HtsReportCommon.NRSetFormat(.HikakuJigyoNendoFrom.Day, "00", 2, False))
                End If

                If Not .IsHikakuJigyoNendoToNull Then
                    report.Text("DEN-HikakuJigyoNendoTo-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(.HikakuJigyoNendoTo.Year, "####", 4, False) _
                                                                      & HtsReportCommon.NRSetFormat(.HikakuJigyoNendoTo.Month, "00", 2, False) _
                                                                      & HtsReportCommon.NRSetFormat(.HikakuJigyoNendoTo.Day, "00", 2, False))
                End If

            End If

        End With
    End Sub

End Class
End Namespace

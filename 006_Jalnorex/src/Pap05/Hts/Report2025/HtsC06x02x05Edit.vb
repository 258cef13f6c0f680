' Fills one print form from a report dataset. OutputEdit opens form HTC62500 and, for e-Tax
' printing, picks layer set "B,C" or "A,C" based on whether IsShukushoLayer finds any amount
' outside a fixed range. It then calls EditDataSet. EditDataSet copies the header, detail and
' B07x01 detail tables into typed datasets and adds a placeholder header or detail row when a
' table is empty. It writes the period dates and copy label, then hands each dataset to its own
' writer. Nearly every value goes through ReportText, which writes the same value to a field and
' to its "-S" twin.
Option Strict On

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Report2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025


    ''' <summary>
    ''' OutputEdit is the override reached through EditBase. The Friend members are the steps it
    ''' drives, and each can also be called on its own from within the assembly.
    ''' </summary>
    <ClassVersion("1.6.1")> _
    Public Class HtsC06x02x05Edit
        Inherits EditBase

        ''' <summary>
        ''' データセットから帳票項目へ値を設定する　
        ''' </summary>
        ''' <param name="Report">帳票オブジェクト</param>
        ''' <param name="info">出力情報オブジェクト</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, _
                                        ByVal info As OutputInfoItem)

            ' MeisaicCount comes from a merge of its own, taken before EditDataSet adds any
            ' placeholder row. An empty detail table therefore yields 0, and no detail lines are
            ' printed even though EditDataSet later adds a placeholder row.
            Dim MeisaicCount As Integer
            Dim c06x02x05Meisai As New HtsC06x02x05MeisaiData()
            c06x02x05Meisai.Merge(info.Data.Tables("M_HtsC06x02x05Meisai"))
            MeisaicCount = c06x02x05Meisai.M_HtsC06x02x05Meisai.Count

            ' FormOpen sits inside the Try, so FormClose and the Dispose in Finally run on every
            ' exit, including an exception thrown by FormOpen itself.
            Try
                'フォームを開く
                Report.FormOpen("HTC62500", False)

                ' Layers are set only for the Etax print kind. CheckList and any kind not listed
                ' set no layer here.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.CheckList
                    Case PrintSyurui.Etax
                        ' IsShukushoLayer reads info.Data directly, before any placeholder rows
                        ' exist. For example, a header SubTotalKiKojoGaku of 1,000,000,000,000
                        ' exceeds the 999,999,999,999 limit and selects B,C, while all amounts in
                        ' range select A,C.
                        If IsShukushoLayer(info.Data) Then
                            Report.LayerSet("B,C")
                        Else
                            Report.LayerSet("A,C")
                        End If
                End Select

                ' PositionSetting runs after the layer choice and before any field text is
                ' written.
                PositionSetting(Report, info)

                EditDataSet(Report, info, MeisaicCount)
            Finally
                'フォームを閉じる
                Report.FormClose()
                ' This dataset served only to count the detail rows, so it is released together
                ' with the form.
                c06x02x05Meisai.Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' 帳票項目へ値を設定する　
        ''' </summary>
        ''' <param name="Report">帳票オブジェクト</param>
        ''' <param name="info">出力情報オブジェクト</param>
        Public Sub EditDataSet(ByVal Report As EngineBase, _
                               ByVal info As OutputInfoItem, _
                               ByVal MeisaiCount As Integer)

            ' Each typed dataset receives its own copy of the matching table through
            ' DataSet.Merge. The placeholder rows added below therefore go into these local
            ' datasets only, not into info.Data.
            Dim c06x02x05 As New HtsC06x02x05Data()
            Dim c06x02x05Meisai As New HtsC06x02x05MeisaiData()
            Dim b07x01Meisai As New HtsB07x01MeisaiData()
            c06x02x05.Merge(info.Data.Tables("M_HtsC06x02x05"))
            c06x02x05Meisai.Merge(info.Data.Tables("M_HtsC06x02x05Meisai"))
            b07x01Meisai.Merge(info.Data.Tables("M_HtsB07x01Meisai"))

            ' EditDataSetc06x02x05 reads row 0 without checking, so an empty header table gets a
            ' row carrying only JimushoID and NaibuID from UserContext. Its amount columns keep
            ' whatever defaults the typed table defines.
            If c06x02x05.M_HtsC06x02x05.Count = 0 Then
                Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row
                row = c06x02x05.M_HtsC06x02x05.NewM_HtsC06x02x05Row()

                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID

                c06x02x05.M_HtsC06x02x05.AddM_HtsC06x02x05Row(row)
            End If

            ' The detail table gets the same treatment, with MeisaiID 0.
            ' EditDataSetc06x02x05Meisai reads only rows below MeisaiCount, which is 0 in this
            ' case, so this row is not printed.
            If c06x02x05Meisai.M_HtsC06x02x05Meisai.Count = 0 Then
                Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
                row = c06x02x05Meisai.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow()

                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.MeisaiID = 0
                c06x02x05Meisai.M_HtsC06x02x05Meisai.AddM_HtsC06x02x05MeisaiRow(row)
            End If

            ' The four writers touch distinct field names, so their order does not change which
            ' value lands in any field.
            EditDataSetC06x02x05Unique(Report, info)

            EditDataSetc06x02x05(Report, c06x02x05)
            EditDataSetc06x02x05Meisai(Report, c06x02x05Meisai, MeisaiCount)
            EditDataSetB07x01Meisai(Report, b07x01Meisai)

            c06x02x05.Dispose()
            c06x02x05Meisai.Dispose()
            b07x01Meisai.Dispose()
        End Sub

        ''' <summary>
        ''' Writes the period start and end from UserContext.Komonsaki, each split into Gengo, Year,
        ''' Month and Day fields using the g, y, m and d parts of CreateDateStringYmd. It then
        ''' writes the InsatsuYoto label and Komonsaki.Name into HojinName. Nothing here reads
        ''' info.Data.
        ''' </summary>
        Friend Sub EditDataSetC06x02x05Unique(ByVal report As EngineBase, _
                                        ByVal info As OutputInfoItem)

            ReportText(report, "JigyoFromGengo", _
            HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            ReportText(report, "JigyoFromYear", _
                       HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
            ReportText(report, "JigyoFromMonth", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            ReportText(report, "JigyoFromDay", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            ReportText(report, "JigyoToGengo", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            ReportText(report, "JigyoToYear", _
                       HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
            ReportText(report, "JigyoToMonth", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            ReportText(report, "JigyoToDay", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            ' Maps the report kind to the InsatsuYoto label text. A kind not listed here writes no
            ' label and leaves that field untouched.
            Select Case info.ReportSyurui
                Case ReportSyurui.Teisyutsuyo
                    ReportText(report, "InsatsuYoto", "提出用")
                Case ReportSyurui.Teisyutsuyoutuse
                    ReportText(report, "InsatsuYoto", "提出用写")
                Case ReportSyurui.Jimushohikae
                    ReportText(report, "InsatsuYoto", "事務所控用")
                Case ReportSyurui.Hikae
                    ReportText(report, "InsatsuYoto", "控用")
            End Select

            ReportText(report, "HojinName", UserContext.Komonsaki.Name)

            ' For e-Tax output the period is also written as digit strings through report.Text
            ' directly, so these two fields get no -S copy, unlike fields written through
            ' ReportText.
            If ReportCommonInfo.Instance.Etax Then

                ' Year, month and day are joined in that order with widths 4, 2 and 2. Under the
                ' 00 pattern a month of 4 becomes 04, so the string is the year followed by a
                ' two-digit month and a two-digit day.
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                    + HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                    + HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                    + HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                    + HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

            End If
        End Sub

        ''' <summary>
        ''' Writes the SubTotal, Toki, Dojo, DojoSoto and Total amounts of the header row. Row 0
        ''' always exists here because EditDataSet adds a placeholder when the table is empty. Every
        ''' amount uses width 19 and the same final flag.
        ''' </summary>
        Friend Sub EditDataSetc06x02x05(ByVal report As EngineBase, _
                                        ByVal c06x02x05 As HtsC06x02x05Data)
            Dim JigyoZei As HtsC06x02x05Data.M_HtsC06x02x05Row
            JigyoZei = c06x02x05.M_HtsC06x02x05(0)

            ' The five SubTotal fields and the five Kei totals at the end always use the pattern
            ' ending in 0. KampuZeigakuToki and the other group leads always use the all-#
            ' pattern.
            ReportText(report, "SubTotalKojoKampuHojinZei", HtsReportCommon.NRSetFormat(JigyoZei.SubTotalKojoKampuHojinZei, "#,###,###,###,##0", 19, True))
            ReportText(report, "SubTotalKiKojoGaku", HtsReportCommon.NRSetFormat(JigyoZei.SubTotalKiKojoGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "SubTotalKojoMisaiGaku", HtsReportCommon.NRSetFormat(JigyoZei.SubTotalKojoMisaiGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "SubTotalTokiKojoGaku", HtsReportCommon.NRSetFormat(JigyoZei.SubTotalTokiKojoGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "SubTotalYokukiKurikoshiGaku", HtsReportCommon.NRSetFormat(JigyoZei.SubTotalYokukiKurikoshiGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "KampuZeigakuToki", HtsReportCommon.NRSetFormat(JigyoZei.TokiKojoKampuHojinZei, "#,###,###,###,###", 19, True))
            ' In the Toki, Dojo and DojoSoto groups, the pattern for the remaining fields depends
            ' on whether the group's KojoKampuHojinZei column is above zero, not on the value
            ' being printed. With TokiKojoKampuHojinZei = 0, TokiKojoGaku is formatted with the
            ' all-# pattern. With TokiKojoKampuHojinZei = 500, the pattern ending in 0 is used
            ' even when TokiKojoGaku is 0. The two patterns differ only in their last placeholder.
            If JigyoZei.TokiKojoKampuHojinZei > 0 Then
                ReportText(report, "KojoMisaiToki", HtsReportCommon.NRSetFormat(JigyoZei.TokiKojoMisaiGaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "TokiKojoGaku", HtsReportCommon.NRSetFormat(JigyoZei.TokiKojoGaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "YokukiKurikoshiToki", HtsReportCommon.NRSetFormat(JigyoZei.TokiYokukiKurikoshiGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "KojoMisaiToki", HtsReportCommon.NRSetFormat(JigyoZei.TokiKojoMisaiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "TokiKojoGaku", HtsReportCommon.NRSetFormat(JigyoZei.TokiKojoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiKurikoshiToki", HtsReportCommon.NRSetFormat(JigyoZei.TokiYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
            End If


            ReportText(report, "TotalKojoKampuHojinZeiDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoKampuHojinZeiDojo, "#,###,###,###,###", 19, True))
            If JigyoZei.TotalKojoKampuHojinZeiDojo > 0 Then
                ReportText(report, "TotalKojoMisaiGakuDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoMisaiGakuDojo, "#,###,###,###,##0", 19, True))
                ReportText(report, "TotalTokiKojoGakuDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalTokiKojoGakuDojo, "#,###,###,###,##0", 19, True))
                ReportText(report, "TotalYokukiKurikoshiGakuDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalYokukiKurikoshiGakuDojo, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "TotalKojoMisaiGakuDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoMisaiGakuDojo, "#,###,###,###,###", 19, True))
                ReportText(report, "TotalTokiKojoGakuDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalTokiKojoGakuDojo, "#,###,###,###,###", 19, True))
                ReportText(report, "TotalYokukiKurikoshiGakuDojo", HtsReportCommon.NRSetFormat(JigyoZei.TotalYokukiKurikoshiGakuDojo, "#,###,###,###,###", 19, True))
            End If


            ReportText(report, "TotalKojoKampuHojinZeiDojoSoto", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoKampuHojinZeiDojoSoto, "#,###,###,###,###", 19, True))
            ' The DojoSoto group has no TokiKojoGaku field, so only two fields switch pattern
            ' here.
            If JigyoZei.TotalKojoKampuHojinZeiDojoSoto > 0 Then
                ReportText(report, "TotalKojoMisaiGakuDojoSoto", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoMisaiGakuDojoSoto, "#,###,###,###,##0", 19, True))
                ReportText(report, "TotalYokukiKurikoshiGakuDojoSoto", HtsReportCommon.NRSetFormat(JigyoZei.TotalYokukiKurikoshiGakuDojoSoto, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "TotalKojoMisaiGakuDojoSoto", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoMisaiGakuDojoSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "TotalYokukiKurikoshiGakuDojoSoto", HtsReportCommon.NRSetFormat(JigyoZei.TotalYokukiKurikoshiGakuDojoSoto, "#,###,###,###,###", 19, True))
            End If

            ReportText(report, "KampuZeigakuKei", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoKampuHojinZei, "#,###,###,###,##0", 19, True))
            ReportText(report, "KiKojoKei", HtsReportCommon.NRSetFormat(JigyoZei.TotalKiKojoGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "KojoMisaiKei", HtsReportCommon.NRSetFormat(JigyoZei.TotalKojoMisaiGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "TokiKojoKei", HtsReportCommon.NRSetFormat(JigyoZei.TotalTokiKojoGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "YokukiKurikoshiKei", HtsReportCommon.NRSetFormat(JigyoZei.TotalYokukiKurikoshiGaku, "#,###,###,###,##0", 19, True))
        End Sub

        ''' <summary>
        ''' Writes one numbered set of detail fields for each of the first MeisaiCount rows. Field
        ''' names carry the 1-based row number padded to two digits, so i = 0 writes
        ''' KampuZeigaku(01) and i = 9 writes KampuZeigaku(10). MeisaiCount must not exceed the row
        ''' count of c06x02x05Meisai; OutputEdit passes the count of that same table.
        ''' </summary>
        Friend Sub EditDataSetc06x02x05Meisai(ByVal report As EngineBase, _
                                                ByVal c06x02x05Meisai As HtsC06x02x05MeisaiData, _
                                                ByVal MeisaiCount As Integer)

            For i As Integer = 0 To MeisaiCount - 1
                Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
                row = c06x02x05Meisai.M_HtsC06x02x05Meisai(i)

                ' KampuZeigaku and KiKojo always use the all-# pattern. The other three fields
                ' switch pattern on row.KojoKampuHojinZei > 0, as the header groups do.
                ReportText(report, "KampuZeigaku(" & (i + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(row.KojoKampuHojinZei, "#,###,###,###,###", 19, True))
                ReportText(report, "KiKojo(" & (i + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(row.KiKojoGaku, "#,###,###,###,###", 19, True))
                If row.KojoKampuHojinZei > 0 Then
                    ReportText(report, "KojoMisai(" & (i + 1).ToString("00") & ")", _
                               HtsReportCommon.NRSetFormat(row.KojoMisaiGaku, "#,###,###,###,##0", 19, True))
                    ReportText(report, "TokiKojo(" & (i + 1).ToString("00") & ")", _
                               HtsReportCommon.NRSetFormat(row.TokiKojoGaku, "#,###,###,###,##0", 19, True))
                    ' YokukiKurikoshi is written only from the second row onward, so neither
                    ' branch ever sets YokukiKurikoshi(01).
                    If i <> 0 Then
                        ReportText(report, "YokukiKurikoshi(" & (i + 1).ToString("00") & ")", _
                                   HtsReportCommon.NRSetFormat(row.YokukiKurikoshiGaku, "#,###,###,###,##0", 19, True))
                    End If
                Else
                    ReportText(report, "KojoMisai(" & (i + 1).ToString("00") & ")", _
                               HtsReportCommon.NRSetFormat(row.KojoMisaiGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "TokiKojo(" & (i + 1).ToString("00") & ")", _
                               HtsReportCommon.NRSetFormat(row.TokiKojoGaku, "#,###,###,###,###", 19, True))
                    If i <> 0 Then
                        ReportText(report, "YokukiKurikoshi(" & (i + 1).ToString("00") & ")", _
                                   HtsReportCommon.NRSetFormat(row.YokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' Writes the from and to dates of every B07x01 detail row into numbered NendoFrom and
        ''' NendoTo fields, using the same (01)-style suffix as the detail lines. Each date is
        ''' null-checked on its own. A row with only a to-date fills its four NendoTo fields and
        ''' leaves its NendoFrom fields untouched.
        ''' </summary>
        Friend Sub EditDataSetB07x01Meisai(ByVal report As EngineBase, _
                                        ByVal b07x01Meisai As HtsB07x01MeisaiData)

            For i As Integer = 0 To b07x01Meisai.M_HtsB07x01Meisai.Count - 1
                Dim row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow
                row = b07x01Meisai.M_HtsB07x01Meisai(i)

                If Not row.IsJigyoNendoDateFromNull Then
                    ReportText(report, "NendoFromGengo(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateFrom, "g"))
                    ReportText(report, "NendoFromYear(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateFrom, "y"))
                    ReportText(report, "NendoFromMonth(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateFrom, "m"))
                    ReportText(report, "NendoFromDay(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateFrom, "d"))
                End If
                If Not row.IsJigyoNendoDateToNull Then
                    ReportText(report, "NendoToGengo(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateTo, "g"))
                    ReportText(report, "NendoToYear(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateTo, "y"))
                    ReportText(report, "NendoToMonth(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateTo, "m"))
                    ReportText(report, "NendoToDay(" & (i + 1).ToString("00") & ")", HtsReportCommon.CreateDateStringYmd(row.JigyoNendoDateTo, "d"))
                End If
            Next
        End Sub


        ''' <summary>
        ''' Writes every value twice, to objname and to objname with -S appended, so for example
        ''' HojinName and HojinName-S receive the same value.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname + "-S", value)
        End Sub

        ''' <summary>
        ''' Returns True when any header or detail amount in ds lies outside the range
        ''' -9,999,999,999 to 999,999,999,999, with both ends counted as inside. OutputEdit uses the
        ''' result to choose layer B,C over A,C.
        ''' </summary>
        Friend Function IsShukushoLayer(ByVal ds As DataSet) As Boolean

            ' The bounds are asymmetric: twelve nines above zero and ten nines below. So
            ' 999,999,999,999 is in range, while -10,000,000,000 is not.
            Const limitMaxVal As Decimal = 999999999999D
            Const limitMinVal As Decimal = -9999999999D

            ' These copies are separate from the ones EditDataSet builds, so the check sees only
            ' rows actually present in ds, with no placeholders.
            Dim c06x02x05 As New HtsC06x02x05Data()
            c06x02x05.Merge(ds.Tables("M_HtsC06x02x05"))
            Dim c06x02x05Meisai As New HtsC06x02x05MeisaiData()
            c06x02x05Meisai.Merge(ds.Tables("M_HtsC06x02x05Meisai"))

            Try
                ' A header without a row is skipped (a null amount reads as 0), so the detail rows
                ' are still checked.
                If c06x02x05.M_HtsC06x02x05.Count > 0 AndAlso IsOutGakuLength(limitMaxVal, limitMinVal, c06x02x05) Then
                    Return True
                End If
                ' The detail check runs only when the header had no row or all of its amounts were
                ' in range.
                If IsOutGakuLength(limitMaxVal, limitMinVal, c06x02x05Meisai) Then
                    Return True
                End If
            Catch ex As Exception
            Finally
                c06x02x05.Dispose()
                c06x02x05Meisai.Dispose()
            End Try

            ' Reached when no amount is out of range, and also when either check threw, because
            ' the Catch block is empty.
            Return False

        End Function

        ''' <summary>
        ''' Examines only row 0 of the header table, so the caller must make sure a row exists. The
        ''' columns are tested in a fixed order, and the first value above limitMaxVal or below
        ''' limitMinVal returns True.
        ''' </summary>
        Private Function IsOutGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHtsC06x02x05 As HtsC06x02x05Data) As Boolean

            Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row = rowHtsC06x02x05.M_HtsC06x02x05.Item(0)

            If limitMaxVal < row.SubTotalKojoKampuHojinZei OrElse _
                limitMinVal > row.SubTotalKojoKampuHojinZei Then
                Return True
            End If

            If limitMaxVal < row.SubTotalKiKojoGaku OrElse _
                limitMinVal > row.SubTotalKiKojoGaku Then
                Return True
            End If

            If limitMaxVal < row.SubTotalKojoMisaiGaku OrElse _
                limitMinVal > row.SubTotalKojoMisaiGaku Then
                Return True
            End If

            If limitMaxVal < row.SubTotalTokiKojoGaku OrElse _
                limitMinVal > row.SubTotalTokiKojoGaku Then
                Return True
            End If

            If limitMaxVal < row.SubTotalYokukiKurikoshiGaku OrElse _
                limitMinVal > row.SubTotalYokukiKurikoshiGaku Then
                Return True
            End If

            If limitMaxVal < row.TokiKojoKampuHojinZei OrElse _
                limitMinVal > row.TokiKojoKampuHojinZei Then
                Return True
            End If

            If limitMaxVal < row.TokiKojoMisaiGaku OrElse _
                limitMinVal > row.TokiKojoMisaiGaku Then
                Return True
            End If

            If limitMaxVal < row.TokiKojoGaku OrElse _
                limitMinVal > row.TokiKojoGaku Then
                Return True
            End If

            If limitMaxVal < row.TokiYokukiKurikoshiGaku OrElse _
                limitMinVal > row.TokiYokukiKurikoshiGaku Then
                Return True
            End If

            If limitMaxVal < row.TotalKojoKampuHojinZeiDojo OrElse _
                limitMinVal > row.TotalKojoKampuHojinZeiDojo Then
                Return True
            End If

            If limitMaxVal < row.TotalKojoMisaiGakuDojo OrElse _
                limitMinVal > row.TotalKojoMisaiGakuDojo Then
                Return True
            End If

            If limitMaxVal < row.TotalTokiKojoGakuDojo OrElse _
                limitMinVal > row.TotalTokiKojoGakuDojo Then
                Return True
            End If

            If limitMaxVal < row.TotalYokukiKurikoshiGakuDojo OrElse _
                limitMinVal > row.TotalYokukiKurikoshiGakuDojo Then
                Return True
            End If

            If limitMaxVal < row.TotalKojoKampuHojinZeiDojoSoto OrElse _
                limitMinVal > row.TotalKojoKampuHojinZeiDojoSoto Then
                Return True
            End If

            If limitMaxVal < row.TotalKojoMisaiGakuDojoSoto OrElse _
                limitMinVal > row.TotalKojoMisaiGakuDojoSoto Then
                Return True
            End If

            If limitMaxVal < row.TotalYokukiKurikoshiGakuDojoSoto OrElse _
                limitMinVal > row.TotalYokukiKurikoshiGakuDojoSoto Then
                Return True
            End If

            If limitMaxVal < row.TotalKojoKampuHojinZei OrElse _
                limitMinVal > row.TotalKojoKampuHojinZei Then
                Return True
            End If

            If limitMaxVal < row.TotalKiKojoGaku OrElse _
                limitMinVal > row.TotalKiKojoGaku Then
                Return True
            End If

            If limitMaxVal < row.TotalKojoMisaiGaku OrElse _
                limitMinVal > row.TotalKojoMisaiGaku Then
                Return True
            End If

            If limitMaxVal < row.TotalTokiKojoGaku OrElse _
                limitMinVal > row.TotalTokiKojoGaku Then
                Return True
            End If

            If limitMaxVal < row.TotalYokukiKurikoshiGaku OrElse _
                limitMinVal > row.TotalYokukiKurikoshiGaku Then
                Return True
            End If

            Return False

        End Function

        ''' <summary>
        ''' Overload for the detail table. Scans each row's five amount columns and returns True at
        ''' the first out-of-range value. An empty table skips the loop entirely. When the loop
        ''' finishes without a hit, the function ends and yields the Visual Basic Boolean default,
        ''' False.
        ''' </summary>
        Private Function IsOutGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHtsC06x02x05meisai As HtsC06x02x05MeisaiData) As Boolean

            For cnt As Integer = 0 To rowHtsC06x02x05meisai.M_HtsC06x02x05Meisai.Count - 1
                Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow = rowHtsC06x02x05meisai.M_HtsC06x02x05Meisai(cnt)

                If limitMaxVal < row.KojoKampuHojinZei OrElse _
                    limitMinVal > row.KojoKampuHojinZei Then Return True

                If limitMaxVal < row.KiKojoGaku OrElse _
                    limitMinVal > row.KiKojoGaku Then Return True

                If limitMaxVal < row.KojoMisaiGaku OrElse _
                    limitMinVal > row.KojoMisaiGaku Then Return True

                If limitMaxVal < row.TokiKojoGaku OrElse _
                    limitMinVal > row.TokiKojoGaku Then Return True

                If limitMaxVal < row.YokukiKurikoshiGaku OrElse _
                                   limitMinVal > row.YokukiKurikoshiGaku Then Return True
            Next


        End Function

    End Class
End Namespace

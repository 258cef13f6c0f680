' Fills the form CORHT06x12 from the tables carried in the output info. OutputEdit opens the form
' and, for the Shinkokusho print kind only, turns on layers A, B and C, sets positions, then
' writes the header and summary amounts through EditDataSet and the detail rows through
' EditDataSetMeisai2 before closing the form. Both data methods copy tables from info.Data into
' typed datasets with Merge, read rows from them, and dispose those datasets at the end. Every
' value reaches the form through ReportText.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 別表６(十二)の編集を行います。
    ''' </summary>
    Public Class HtsB06x12Edit
        Inherits EditBase

        ''' <summary>
        ''' フォーム出力前の編集
        ''' </summary>
        ''' <param name="Report">帳票オブジェクト</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
            Dim FormId As String = "CORHT06x12"
            ' Tracks whether the form is still open, so the catch block calls FormClose only when
            ' FormOpen succeeded and the normal close has not yet run.
            Dim IsOpenFrom As Boolean = False

            Try
                '書式定義出力
                Report.FormOpen(FormId, False)
                ' Set only after FormOpen returns, so if FormOpen itself throws, the catch does
                ' not close a form that never opened.
                IsOpenFrom = True
                '印刷種類別に処理を実施
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' The Shosiki2 branch writes nothing, so the form is opened and closed empty;
                    ' any other print kind also falls through to the close.
                    Case PrintSyurui.Shosiki2    '書式２

                    Case PrintSyurui.Shinkokusho '書式（申告書）
                        ' Layers are set first, then positions, then the summary values and
                        ' finally the detail rows.
                        Report.LayerSet("A,B,C")
                        '座標設定
                        PositionSetting(Report, info)
                        '一般データセット
                        EditDataSet(Report, info)
                        '一般データセット2
                        EditDataSetMeisai2(Report, info)

                End Select

                '書式定義クローズ
                Report.FormClose()
                IsOpenFrom = False
            Catch ex As Exception
                If IsOpenFrom Then
                    Report.FormClose()
                End If
                ' Rethrows the same exception after the open form has been closed.
                Throw ex
            End Try


        End Sub

        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            Dim b06x12Basic As New HtsBasicInfoData
            Dim b06x12 As New HtsB06x12Data

            Dim m_HtsB06x12 As HtsB06x12Data.M_HtsB06x12Row
            Dim m_HtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoRow

            ' Merge copies the rows of the named tables into the typed datasets. Index 0 is read
            ' right after, so each table must hold at least one row or an index error is raised
            ' here.
            b06x12Basic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b06x12.Merge(info.Data.Tables("M_HtsB06x12"))
            m_HtsB06x12 = b06x12.M_HtsB06x12(0)
            m_HtsBasicInfo = b06x12Basic.M_HtsBasicInfo(0)

            ' 課税期間
            ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
            ' Both period ends go through the same date call with the same flags, so the From and
            ' To dates print in one format.
            ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))

            '顧問先名
            ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)
            '特定税額控除規定適用可否
            If Not b06x12Basic.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi Then
                ReportText(report, "TokuteiZeigakuKojoKiteiTekiyoKahi", "")
            Else
                ReportText(report, "TokuteiZeigakuKojoKiteiTekiyoKahi", "可")
            End If

            '1.当期の調整前特別試験研究費の額に係る税額控除額の計算
            '特別試験研究費の額の計(④　＋　⑪)
            ReportText(report, "SpecialKenkyuGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialKenkyuGaku, "#,###,###,###,###", 19, True))
            '控除対象特別試験研究費の額(⑫　＋　⑬)
            ReportText(report, "SpecialKojoTaishoSpecialShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialKojoTaishoSpecialShikenKenkyuhiGaku, "#,###,###,###,###", 19, True))
            '差引特別試験研究費の額(②-⑫)
            ReportText(report, "SashihikiSpecialShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSashihikiSpecialShikenKenkyuhiGaku, "#,###,###,###,###", 19, True))
            '措置法第42条の６第1項に規定する税額控除割合(8.5% 、25.5%)による控除限度額
            ReportText(report, "KojoRateSpecialShikenKenkyuhiGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NKojoRateSpecialShikenKenkyuhiGaku, "#,###,###,###,###", 19, True))
            '措置法第42条の６第1項に規定する増加割合による控除限度額
            ReportText(report, "KojoRateSpecialShikenKenkyuhiGaku25Per", HtsReportCommon.NRSetFormat(m_HtsB06x12.NKojoRateSpecialShikenKenkyuhiGaku25Per, "#,###,###,###,###", 19, True))
            ReportText(report, "SpecialKenkyuGakuGendoGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialKenkyuGakuGendoGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "TokiHojinzeigaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NTokiHojinzeigaku, "#,###,###,###,###", 19, True))
            '2.前期の特別試験研究費の額に係る措置法第42条の６第4項の規定の適用がある場合に加算調整を行う「課税標準法人税額etc」の額の計算
            ReportText(report, "SpecialTokiZeigakuKijunGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialTokiZeigakuKijunGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "SpecialTokiKojoKanoGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialTokiKojoKanoGaku, "#,###,###,###,###", 19, True))
            ' These four line objects are made visible on every run, whatever the data holds.
            report.Visible("DelLineTsusanHojin-O1", True)
            report.Visible("DelLineTsusanHojin-U1", True)
            report.Visible("DelLineTsusanHojin-O2", True)
            report.Visible("DelLineTsusanHojin-U2", True)
            ReportText(report, "SpecialHojinzeiChokaKoseiGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialHojinzeiChokaKoseiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "HojinZeiGakuSpecialKojoGaku", HtsReportCommon.NRSetFormat(m_HtsB06x12.NHojinZeiGakuSpecialKojoGaku, "#,###,###,###,###", 19, True))

            '試験研究費の額又は設備等の取得価額の額の明細
            ReportText(report, "SpecialShikenKenkyuhiGakuTotal2", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialShikenKenkyuhiGakuTotal2, "#,###,###,###,###", 19, True))
            '1号該当額
            ReportText(report, "SpecialShikenKenkyuhiGakuDai1GoTotal", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialShikenKenkyuhiGakuDai1GoTotal, "#,###,###,###,###", 19, True))
            '2号該当額
            ReportText(report, "SpecialShikenKenkyuhiGakuDai2GoTotal", HtsReportCommon.NRSetFormat(m_HtsB06x12.NSpecialShikenKenkyuhiGakuDai2GoTotal, "#,###,###,###,###", 19, True))


            ' This field gets a fixed string rather than a value from the data.
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
            ' Disposed only after every value has been passed to the report.
            b06x12Basic.Dispose()
            b06x12.Dispose()
        End Sub

        '別表６(十二)明細
        Private Sub EditDataSetMeisai2(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            Dim b06x12Meisai2 As New HtsB06x12Meisai2Data
            Dim m_HtsB06x12Meisai2 As HtsB06x12Meisai2Data.M_HtsB06x12Meisai2Row

            b06x12Meisai2.Merge(info.Data.Tables("M_HtsB06x12Meisai2"))
            ' The one-based counter becomes the two-digit suffix of each object name. For example,
            ' the third row writes its amount to TokubetsuShikenKenkyuhiGaku-2(03).
            Dim intIndex As Integer = 1
            Dim SohoGaitoKbnStr As String

            For Each m_HtsB06x12Meisai2 In b06x12Meisai2.M_HtsB06x12Meisai2.Rows

                ' For each row, only the SohoGaitoKbn mark whose digit equals the row's
                ' SohoGaitoKbn is shown. A row with "2" at index 1 shows SohoGaitoKbn2-2(01) and
                ' hides the marks for 1 and 3. A value matching none of the three hides all three.
                For Each strID As String In New String() {"1", "2", "3"}
                    SohoGaitoKbnStr = strID

                    If SohoGaitoKbnStr.Equals(m_HtsB06x12Meisai2.SohoGaitoKbn) Then
                        report.Visible($"SohoGaitoKbn{SohoGaitoKbnStr}-2({intIndex:D2})", True)
                    Else
                        report.Visible($"SohoGaitoKbn{SohoGaitoKbnStr}-2({intIndex:D2})", False)
                    End If
                Next

                '　内容(2)
                ReportText(report, $"TokubetsuShikenKenkyuhiNaiyo-2({intIndex:D2})", m_HtsB06x12Meisai2.NTokubetsuShikenKenkyuhiNaiyo)
                '　金額(2)
                ReportText(report, $"TokubetsuShikenKenkyuhiGaku-2({intIndex:D2})", HtsReportCommon.NRSetFormat(m_HtsB06x12Meisai2.NTokubetsuShikenKenkyuhiGaku, "#,###,###,###,###", 19, True))
                ' Advanced once per row, after all of that row's objects are written, so each
                ' row's objects share one suffix.
                intIndex = intIndex + 1
            Next

            b06x12Meisai2.Dispose()

        End Sub

        ''' <summary>
        ''' Single path by which every field value is handed to the engine's Text call under the
        ''' given object name.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
        End Sub
    End Class
End Namespace

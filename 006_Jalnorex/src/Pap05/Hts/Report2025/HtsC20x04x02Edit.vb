' Prints the HTCK4020 form, one page per block of up to 19 lines of municipality detail rows from
' M_HtsC20x04x02Meisai. OutputEdit first works out the page count. When more than one page is
' needed, it sums the rows that fall after page 1 into instance fields, then opens, fills and
' closes the form once per page. EditDataSet prints the header, the page's detail rows and, where
' due, a subtotal line that EditSubTotal writes from those sums. Page 1 also gets the form totals
' from M_HtsC20x04x02.
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.UserContext


Namespace Pap05.Hts.Report2025

    <ClassVersion("11.4.1")>
    Public Class HtsC20x04x02Edit
        Inherits EditBase

        ''' <summary>
        ''' Detail lines per page. It is also passed as the third NRSetFormat argument for every
        ''' amount field in this class, so changing the page size also changes that argument.
        ''' </summary>
        Private Const DetailMaxCount As Integer = 19

        ''' <summary>
        ''' Stays 1 when there are no detail rows, so one form with only the header is still
        ''' printed.
        ''' </summary>
        Dim m_PageCount As Integer = 1
        '別紙小計用集計変数
        Dim m_JugyoshaSu As Integer = 0
        ''' <summary>
        ''' Like the employee count above, these sums are filled in OutputEdit and cover only rows
        ''' from index 18 onward, the rows printed after page 1.
        ''' </summary>
        Dim m_AnbunKokuzeiKojoGendogaku As Decimal = 0D
        Dim m_ShichosonZeiKojoGendogaku As Decimal = 0D
        Dim m_HoseigoJugyoshaSu As Integer = 0

        Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)
            Try
                'ページ数計算

                'データの明細行数
                Dim ds_cnt As Integer = info.Data.Tables("M_HtsC20x04x02Meisai").Rows.Count

                If DetailMaxCount < ds_cnt Then ds_cnt += 2

                'データの全件数 / PAGE_DETAIL_COUNT → ページ数（小数点以下は繰り上げ）
                If 0 < ds_cnt Then m_PageCount = Math.RoundUp(ds_cnt / DetailMaxCount, 0)

                '最終頁が２頁以降ある場合、２頁目から別表集計処理
                If 1 < m_PageCount Then
                    ' Index 18 is the first row not printed on page 1, which holds rows 0–17 and
                    ' uses its 19th line for the subtotal.
                    For idx = 18 To info.Data.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1 Step 1
                        m_JugyoshaSu += NInt(info.Data.Tables("M_HtsC20x04x02Meisai").Rows(idx)("JugyoshaSu"))
                        m_AnbunKokuzeiKojoGendogaku += NDec(info.Data.Tables("M_HtsC20x04x02Meisai").Rows(idx)("AnbunKokuzeiKojoGendogaku"))
                        m_ShichosonZeiKojoGendogaku += NDec(info.Data.Tables("M_HtsC20x04x02Meisai").Rows(idx)("ShichosonZeiKojoGendogaku"))
                        m_HoseigoJugyoshaSu += NInt(info.Data.Tables("M_HtsC20x04x02Meisai").Rows(idx)("HoseigoJugyoshaSu"))
                    Next
                End If

                'ページ分ループ
                For idx = 1 To m_PageCount Step 1
                    ' Each page opens its own form, and the Finally closes it even when
                    ' positioning or editing throws.
                    Try
                        'フォームオープン
                        report.FormOpen("HTCK4020", False)

                        ' Only the exclusive print mode switches layers A and B on; other modes
                        ' make no layer call here.
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.排他出力
                                report.LayerSet("A,B")
                        End Select
                        '位置調整
                        Me.PositionSetting(report, info)
                        '印字データ取得
                        Me.EditDataSet(report, info, idx)
                    Finally
                        report.FormClose()
                    End Try
                Next
            Catch ex As System.Exception
                Throw ex
            End Try

        End Sub

        ''' <summary>
        ''' データ編集
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, page As Integer)

            Dim dt = New HtsC20x04x02Data
            Dim meisai = New HtsC20x04x02MeisaiData

            dt.Merge(info.Data.Tables("M_HtsC20x04x02"))
            meisai.Merge(info.Data.Tables("M_HtsC20x04x02Meisai"))
            Dim oMByData As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow

            '-----[ヘッダー情報設定]-----------

            '事業年度
            report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            '納税義務者名
            report.Text("KomonsakiName", UserContext.Komonsaki.Name)
            '印刷用途
            Select Case info.ReportSyurui
                Case ReportSyurui.提出用
                    report.Text("InsatsuYoto", "提出用")
                Case ReportSyurui.提出用写
                    report.Text("InsatsuYoto", "提出用写")
                Case ReportSyurui.控用
                    report.Text("InsatsuYoto", "控用")
                Case ReportSyurui.事務所控用
                    report.Text("InsatsuYoto", "事務所控用")
            End Select

            ' Start index into the detail rows for this page. Page 1 starts at 0. Later pages
            ' start at (page - 1) * 19 - 1 because page 1 prints only 18 rows, so page 2 starts at
            ' 18 and page 3 at 37, and each later page holds 19 rows.
            Dim dtIdx As Integer = 0
            If 1 < page Then dtIdx = (page - 1) * DetailMaxCount - 1

            '明細行ループ
            For meisaiRowLoop As Integer = 1 To DetailMaxCount Step 1
                oMByData = Nothing
                If (1 < m_PageCount AndAlso page = 1 AndAlso meisaiRowLoop = DetailMaxCount) _
                    OrElse (1 < page AndAlso meisai.M_HtsC20x04x02Meisai.Rows.Count - 1 < dtIdx) Then
                    '最終行に達する場合、小計行を設定
                    EditSubTotal(report, meisaiRowLoop)
                ElseIf dtIdx < meisai.M_HtsC20x04x02Meisai.Rows.Count Then
                    oMByData = meisai.M_HtsC20x04x02Meisai.Item(dtIdx)
                    '別表用フィールドに出力
                    report.Text(String.Format("ShikuchosonName({0:00})", meisaiRowLoop), oMByData.ShikuchosonName)
                    report.Text(String.Format("JugyoshaSu({0:00})", meisaiRowLoop), NRSetFormat(oMByData.NJugyoshaSu, "###,###", 7, False))
                    report.Text(String.Format("AnbunKokuzeiKojoGendogaku({0:00})", meisaiRowLoop), NRSetFormat(oMByData.NAnbunKokuzeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
                    ' A zero rate leaves the field blank instead of printing 0.000.
                    If oMByData.Zeiritsu <> 0D Then report.Text(String.Format("Zeiritsu({0:00})", meisaiRowLoop), NRSetFormat(oMByData.NZeiritsu, "#0.000", 6, False))
                    report.Text(String.Format("ShichosonZeiKojoGendogaku({0:00})", meisaiRowLoop), NRSetFormat(oMByData.NShichosonZeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
                    report.Text(String.Format("HoseigoJugyoshaSu({0:00})", meisaiRowLoop), NRSetFormat(oMByData.NHoseigoJugyoshaSu, "###,###", 7, False))
                End If
                ' Ends the page at the subtotal line or once rows run out, so dtIdx advances only
                ' past rows that were printed.
                If oMByData Is Nothing Then Exit For
                dtIdx += 1
            Next meisaiRowLoop

            ' Form totals appear only on page 1 and only when detail rows exist; they come from
            ' the first row of M_HtsC20x04x02.
            If page = 1 AndAlso 0 < meisai.M_HtsC20x04x02Meisai.Rows.Count Then
                With dt.M_HtsC20x04x02.Item(0)
                    report.Text("HojinzeiKojoGendogaku", NRSetFormat(.NHojinzeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
                    report.Text("JugyoshaSu", NRSetFormat(.NJugyoshaSu, "###,###", 7, False))
                    report.Text("AnbunHojinzeiKojoGendogaku", NRSetFormat(.NAnbunHojinzeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
                    report.Text("ShichosonZeiKojoGendogaku", NRSetFormat(.NShichosonZeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
                    report.Text("HoseigoJugyoshaSu", NRSetFormat(.NHoseigoJugyoshaSu, "###,###", 7, False))
                End With
            End If

        End Sub

        ''' <summary>
        ''' Fills line idx with the sums gathered in OutputEdit; the rate column is left untouched
        ''' on this line.
        ''' </summary>
        Private Sub EditSubTotal(ByVal report As EngineBase, idx As Integer)
            report.Text(String.Format("ShikuchosonName({0:00})", idx), "別紙小計")
            report.Text(String.Format("JugyoshaSu({0:00})", idx), NRSetFormat(m_JugyoshaSu, "###,###", 7, False))
            report.Text(String.Format("AnbunKokuzeiKojoGendogaku({0:00})", idx), NRSetFormat(m_AnbunKokuzeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
            report.Text(String.Format("ShichosonZeiKojoGendogaku({0:00})", idx), NRSetFormat(m_ShichosonZeiKojoGendogaku, "#,###,###,###,###", DetailMaxCount, True))
            report.Text(String.Format("HoseigoJugyoshaSu({0:00})", idx), NRSetFormat(m_HoseigoJugyoshaSu, "###,###", 7, False))
        End Sub

    End Class

End Namespace

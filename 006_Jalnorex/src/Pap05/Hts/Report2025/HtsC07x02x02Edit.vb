' Fills form template HTC72020 for form C 7-2(2) across as many pages as the M_HtsC07x02x02Meisai
' rows need, with 19 slots per page. OutputEdit first stores the page count in m_PageCount and
' sums every row that page 1 cannot show into the m_ subtotal fields. It then opens, edits and
' closes one form per page. EditDataSet uses that shared state to pick each page's rows and to
' place the subtotal line through EditSubTotal. The header totals appear only on page 1.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
  ''' <summary>
  ''' 様式Ｃ第７号の２(2)紙報告様式編集クラス
  ''' </summary>
  <ClassVersion("11.4.1")> _
  Public Class HtsC07x02x02Edit
    Inherits EditBase

    ''' <summary>
    ''' This count is shared by OutputEdit and EditDataSet. It stays 1 when there are no detail
    ''' rows, so one empty page is still produced.
    ''' </summary>
    Dim m_PageCount As Integer = 1
    Const DetailMaxCount As Integer = 19 '明細の行数（20）－小計等（1行）

    ''' <summary>
    ''' 編集時処理
    ''' </summary>
    ''' <param name="report">編集対象のレポート</param>
    ''' <param name="info">現在実行中の出力情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, _
                                    ByVal info As OutputInfoItem)
      Dim DataCount As Integer = 0
      Try
        DataCount = info.Data.Tables("M_HtsC07x02x02Meisai").Rows.Count
        ' Once rows overflow, two extra lines are reserved: slot 19 of page 1 holds the subtotal,
        ' and the subtotal is repeated after the last row. With 37 rows, 39/19 rounds up to 3
        ' pages, and page 3 holds only the subtotal.
        If DetailMaxCount < DataCount Then
          DataCount = DataCount + 2
        End If

        If 0 < DataCount Then
          ' 20 rows give 22/19, which rounds up to 2 pages, while exactly 19 rows fit on 1 page
          ' with no subtotal.
          m_PageCount = Math.RoundUp(DataCount / DetailMaxCount, 0) '1ページあたり19行
        End If

        If 1 < m_PageCount Then '合計
          ' The loop starts at index 18, the first row that page 1 cannot show, so the sums cover
          ' exactly the rows printed on later pages.
          For i As Integer = DetailMaxCount - 1 To info.Data.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            m_JugyoshaSu += NullReplace.NInt(info.Data.Tables("M_HtsC07x02x02Meisai").Rows(i)("JugyoshaSu"))
            m_AnbunHojinzeiKojoGendogaku += NullReplace.NDec(info.Data.Tables("M_HtsC07x02x02Meisai").Rows(i)("AnbunHojinzeiKojoGendogaku"))
            m_DofukenZeiKojoGendogaku += NullReplace.NDec(info.Data.Tables("M_HtsC07x02x02Meisai").Rows(i)("DofukenZeiKojoGendogaku"))
            m_HoseigoJugyoshaSu += NullReplace.NInt(info.Data.Tables("M_HtsC07x02x02Meisai").Rows(i)("HoseigoJugyoshaSu"))
          Next
        End If

        For page As Integer = 1 To m_PageCount
          Try
            report.FormOpen("HTC72020", False)
            ' Only colour printing switches on layers A and B, and other print kinds skip
            ' LayerSet.
            Select Case ReportCommonInfo.Instance.PrintSyurui
              Case PrintSyurui.Color
                report.LayerSet("A,B")
            End Select

            PositionSetting(report, info)
            'データ部編集
            EditDataSet(report, info, page)

          Finally
            report.FormClose()
          End Try
        Next

      Catch excp As Exception
        Throw excp
      End Try
    End Sub

    ''' <summary>
    ''' データ部編集処理
    ''' </summary>
    ''' <param name="report">編集対象のレポート</param>
    ''' <param name="info">現在実行中の出力情報</param>
    Public Sub EditDataSet(ByVal report As EngineBase, _
                               ByVal info As OutputInfoItem, ByVal page As Integer)
      Dim drM_HtsC07x02x02 As HtsC07x02x02Data.M_HtsC07x02x02Row
      Dim drM_HtsC07x02x02Meisai As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow

      Dim dtHtsC07x02x02 As New HtsC07x02x02Data
      Dim dtHtsC07x02x02Meisai As New HtsC07x02x02MeisaiData
      Dim detail As Integer
      dtHtsC07x02x02.Merge(info.Data.Tables("M_HtsC07x02x02"))
      dtHtsC07x02x02Meisai.Merge(info.Data.Tables("M_HtsC07x02x02Meisai"))

      report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
      report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
      report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
      report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
      report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
      report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

      report.Text("KomonsakiName", UserContext.Komonsaki.Name)
      ' A report type outside these four cases leaves InsatsuYoto unwritten.
      Select Case info.ReportSyurui
        Case ReportSyurui.ReportA
          report.Text("InsatsuYoto", "提出用")
        Case ReportSyurui.ReportK
          report.Text("InsatsuYoto", "提出用写")
        Case ReportSyurui.ReportB
          report.Text("InsatsuYoto", "控用")
        Case ReportSyurui.ReportD
          report.Text("InsatsuYoto", "事務所控用")
      End Select

      'ページごとの明細箇所
      Dim nextStartNo As Integer = 0
      If 1 < page Then
        ' Page 1 shows rows 0 to 17, so page 2 starts at row 18 (1*19-1) and page 3 starts at row
        ' 37 (2*19-1), with each later page taking 19 rows.
        nextStartNo = (page - 1) * DetailMaxCount - 1
      End If

      For detail = 1 To DetailMaxCount
        drM_HtsC07x02x02Meisai = Nothing
        ' The subtotal goes into slot 19 of page 1 when there are several pages, or into the first
        ' slot after the last row on a later page. With 20 rows, page 2 shows rows 18 and 19 in
        ' slots 1 and 2 and the subtotal in slot 3.
        If (1 < m_PageCount AndAlso page = 1 AndAlso detail = DetailMaxCount) OrElse _
           (1 < page AndAlso nextStartNo > dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai.Rows.Count - 1) Then
          EditSubTotal(report, detail)
        ElseIf nextStartNo < dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai.Rows.Count Then
          drM_HtsC07x02x02Meisai = dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai(nextStartNo)

          report.Text(String.Format("TodofukenName({0:00})", detail), drM_HtsC07x02x02Meisai.TodofukenName)
          '従業者数
          report.Text(String.Format("JugyoshaSu({0:00})", detail), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NJugyoshaSu, "###,###", 7, False))
          '分割法人の控除限度額
          report.Text(String.Format("AnbunHojinzeiKojoGendogaku({0:00})", detail), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NAnbunHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))
          '通信教育未受講者が従業者の100分の5を超える場合の率
          If drM_HtsC07x02x02Meisai.Zeiritsu <> 0 Then
            ' Zero rates stay blank because the test reads Zeiritsu, while the printed value comes
            ' from NZeiritsu.
            report.Text(String.Format("Zeiritsu({0:00})", detail), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NZeiritsu, "#0.00", 5, False))
          End If
          '道府県民税控除限度額
          report.Text(String.Format("DofukenZeiKojoGendogaku({0:00})", detail), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NDofukenZeiKojoGendogaku, "#,###,###,###,###", 19, True))
          'うち補正後従業者数
          report.Text(String.Format("HoseigoJugyoshaSu({0:00})", detail), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NHoseigoJugyoshaSu, "###,###", 7, False))
        End If

        ' A Nothing row means that a subtotal was just written or the data ran out, so the
        ' remaining slots stay empty.
        If drM_HtsC07x02x02Meisai Is Nothing Then
          Exit For
        End If
        nextStartNo += 1
      Next
      ' Form-level totals go on page 1 only, and they need row 0 of M_HtsC07x02x02 whenever detail
      ' rows exist.
      If page = 1 AndAlso dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai.Rows.Count > 0 Then
        drM_HtsC07x02x02 = dtHtsC07x02x02.M_HtsC07x02x02(0)
        '法人税の控除限度額
        report.Text("HojinzeiKojoGendogaku", HtsReportCommon.NRSetFormat(drM_HtsC07x02x02.NHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))
        'うち分割法人に係る控除対象者数
        report.Text("JugyoshaSu", HtsReportCommon.NRSetFormat(drM_HtsC07x02x02.NJugyoshaSu, "###,###", 7, False))
        '分割法人の控除限度額
        report.Text("AnbunHojinzeiKojoGendogaku", HtsReportCommon.NRSetFormat(drM_HtsC07x02x02.NAnbunHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))
        ' 道府県民税の控除限度額
        report.Text("DofukenZeiKojoGendogaku", HtsReportCommon.NRSetFormat(drM_HtsC07x02x02.NDofukenZeiKojoGendogaku, "#,###,###,###,###", 19, True))
        'うち補正後従業者数
        report.Text("HoseigoJugyoshaSu", HtsReportCommon.NRSetFormat(drM_HtsC07x02x02.NHoseigoJugyoshaSu, "###,###", 7, False))

        drM_HtsC07x02x02 = Nothing
      End If

    End Sub
    ''' <summary>
    ''' These totals are filled by OutputEdit before any page is edited, so page 1 and the last page
    ''' print the same values.
    ''' </summary>
    Dim m_JugyoshaSu As Integer = 0
    Dim m_AnbunHojinzeiKojoGendogaku As Decimal = 0
    Dim m_DofukenZeiKojoGendogaku As Decimal = 0
    Dim m_HoseigoJugyoshaSu As Integer = 0

    ''' <summary>
    ''' Writes the subtotal label and the four summed columns into slot idx, and the rate column
    ''' gets no total.
    ''' </summary>
    Private Sub EditSubTotal(report As EngineBase, idx As Integer)
      report.Text(String.Format("TodofukenName({0:00})", idx), "別紙小計")
      '従業者数
      report.Text(String.Format("JugyoshaSu({0:00})", idx), HtsReportCommon.NRSetFormat(m_JugyoshaSu, "###,###", 7, False))
      '分割法人の控除限度額
      report.Text(String.Format("AnbunHojinzeiKojoGendogaku({0:00})", idx), HtsReportCommon.NRSetFormat(m_AnbunHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))

      ' 道府県民税の控除限度額
      report.Text(String.Format("DofukenZeiKojoGendogaku({0:00})", idx), HtsReportCommon.NRSetFormat(m_DofukenZeiKojoGendogaku, "#,###,###,###,###", 19, True))
      'うち補正後従業者数
      report.Text(String.Format("HoseigoJugyoshaSu({0:00})", idx), HtsReportCommon.NRSetFormat(m_HoseigoJugyoshaSu, "###,###", 7, False))
    End Sub

  End Class
End Namespace

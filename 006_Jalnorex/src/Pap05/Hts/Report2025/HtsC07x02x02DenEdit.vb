' Fills form template HTC72020 for form C 7-2(2) on a single page, using the M_HtsC07x02x02 header
' table and the M_HtsC07x02x02Meisai detail table from info.Data. OutputEdit opens the form and
' always enables layers A and B. It then runs PositionSetting and EditDataSet, and closes the form
' in a Finally block. EditDataSet writes the fiscal period, the client name, one numbered block of
' fields per detail row and the header totals. It then writes the period again as plain digit
' strings.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
  ''' <summary>
  ''' 様式Ｃ第７号の２(2)電子報告様式編集クラス
  ''' </summary>
  <ClassVersion("11.4.0")> _
  Public Class HtsC07x02x02DenEdit
    Inherits EditBase

    ''' <summary>
    ''' 編集時処理
    ''' </summary>
    ''' <param name="report">編集対象のレポート</param>
    ''' <param name="info">現在実行中の出力情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, _
                                    ByVal info As OutputInfoItem)
      Try
        Try
          ' FormOpen must come before any Text call, and here a single form receives every detail
          ' row.
          report.FormOpen("HTC72020", False)
          report.LayerSet("A,B")

          PositionSetting(report, info)
          'データ部編集
          EditDataSet(report, info)

        Finally
          ' Closing in Finally releases the open form even when positioning or editing throws,
          ' before the exception reaches the caller.
          report.FormClose()
        End Try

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
                               ByVal info As OutputInfoItem)
      Dim drM_HtsC07x02x02 As HtsC07x02x02Data.M_HtsC07x02x02Row

      ' The untyped tables are merged into typed datasets so that rows can be read through the
      ' typed columns and the N-prefixed accessors below.
      Dim dtHtsC07x02x02 As New HtsC07x02x02Data
      Dim dtHtsC07x02x02Meisai As New HtsC07x02x02MeisaiData
      dtHtsC07x02x02.Merge(info.Data.Tables("M_HtsC07x02x02"))
      dtHtsC07x02x02Meisai.Merge(info.Data.Tables("M_HtsC07x02x02Meisai"))

      ' Each period boundary is split into year, month and day fields by passing a different
      ' format code for the same date.
      report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
      report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
      report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
      report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
      report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
      report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))


      report.Text("KomonsakiName", UserContext.Komonsaki.Name)
      ' The usage label is fixed here, whereas the paper form chooses it from the report type.
      report.Text("InsatsuYoto", "提出用")
      ' Slot numbers are 1-based and zero-padded, so row 0 fills the (01) fields and row 11 fills
      ' the (12) fields. Nothing caps the count, unlike the 19-slot pages of the paper form.
      For idx As Integer = 1 To dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai.Rows.Count
        Dim drM_HtsC07x02x02Meisai As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow = Nothing
        drM_HtsC07x02x02Meisai = dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai(idx - 1)

        report.Text(String.Format("TodofukenName({0:00})", idx), drM_HtsC07x02x02Meisai.TodofukenName)
        '従業者数
        report.Text(String.Format("JugyoshaSu({0:00})", idx), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NJugyoshaSu, "###,###", 7, False))
        '分割法人の控除限度額
        report.Text(String.Format("AnbunHojinzeiKojoGendogaku({0:00})", idx), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NAnbunHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))
        '通信教育未受講者が従業者の100分の5を超える場合の率
        If drM_HtsC07x02x02Meisai.Zeiritsu <> 0 Then
          ' The test reads Zeiritsu but the printed value comes from NZeiritsu, so a zero rate
          ' leaves the slot blank instead of printing 0.00.
          report.Text(String.Format("Zeiritsu({0:00})", idx), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NZeiritsu, "#0.00", 5, False))
        End If
        '道府県民税控除限度額
        report.Text(String.Format("DofukenZeiKojoGendogaku({0:00})", idx), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NDofukenZeiKojoGendogaku, "#,###,###,###,###", 19, True))
        'うち補正後従業者数
        report.Text(String.Format("HoseigoJugyoshaSu({0:00})", idx), HtsReportCommon.NRSetFormat(drM_HtsC07x02x02Meisai.NHoseigoJugyoshaSu, "###,###", 7, False))

      Next

      ' Header totals are written only when detail rows exist, and in that case row 0 of
      ' M_HtsC07x02x02 must exist or the row indexer throws.
      If dtHtsC07x02x02Meisai.M_HtsC07x02x02Meisai.Rows.Count > 0 Then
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

      ' Builds an eight-digit year-month-day string by padding month and day to two digits, so
      ' month 4 and day 1 follow the four-digit year as 04 and 01.
      report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
       & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))

      report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
& HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

    End Sub

  End Class
End Namespace

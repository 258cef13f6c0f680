' Fills the single-page HTCK4020 form. OutputEdit opens it, sets layers A and B for every print
' kind, corrects positions and calls EditDataSet, closing the form in Finally. EditDataSet merges
' the two input tables into local typed tables and writes the period dates, the client name and a
' fixed 提出用 label. It then fills one indexed slot per detail row and, when detail rows exist, the
' totals row. It ends by writing both period dates as digit strings into the DEN fields.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' HtsC20x04x02Edit  Denの手動作成された帳票クラス
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsC20x04x02DenEdit
        Inherits EditBase
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()

        End Sub

#Region "EditDataSet処理"
        ''' <summary>
        ''' EditDataSet処理 
        ''' </summary>
        ''' <param name="report">Reportエンジン</param>
        ''' <param name="info">OutputInfo</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' The inner Finally keeps FormOpen and FormClose paired even when filling throws.
            Try
                Try
                    ' HTCK4020帳票のオープン
                    report.FormOpen("HTCK4020", False)

                    ' レイヤの設定
                    report.LayerSet("A,B")

                    ' 位置補正
                    PositionSetting(report, info)

                    ' データセットのデータを帳票に設定
                    EditDataSet(report, info)
                Finally
                    ' 帳票のクローズ
                    report.FormClose()
                End Try
            Catch ex As Exception
                Throw ex
            End Try
        End Sub
#End Region

#Region "EditDataSet"
        ''' <summary>
        ''' データ編集(その他) 
        ''' </summary>
        ''' <param name="report">Reportエンジン</param>
        ''' <param name="info">OutputInfo</param>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim meisaiRow As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow 'HTCK4020の明細行用データロー
            Dim totalRow As HtsC20x04x02Data.M_HtsC20x04x02Row              'HTCK4020の全体行用データロー

            ' 中身からのテーブル
            Dim htsC20x04x02Data As New HtsC20x04x02Data            'HTCK4020全体用一時データテーブル
            ' These tables are local, so each call works only from the input merged below.
            Dim htsC20x04x02MeisaiData As New HtsC20x04x02MeisaiData 'HTCK4020明細用一時データテーブル

            ' DataSetへMerge
            htsC20x04x02Data.Merge(info.Data.Tables("M_HtsC20x04x02"))
            ' Totals are printed only when this detail table has rows, and then row 0 of
            ' M_HtsC20x04x02 is read, so detail rows require a totals row.
            htsC20x04x02MeisaiData.Merge(info.Data.Tables("M_HtsC20x04x02Meisai"))

            ' 事業年度の設定
            report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            ' 顧問先名を出力する
            report.Text("KomonsakiName", UserContext.Komonsaki.Name)

            ' 印刷用途の設定
            report.Text("InsatsuYoto", "提出用")

            ' 子帳票の設定(4020子が未使用のため対象なし)

            ' CSV出力順を考慮してループ
            For i As Integer = 1 To htsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Count
                ' Rows go to slots numbered from 01 in table order, so the second row fills
                ' ShikuchosonName(02). Nothing caps the loop, so the detail row count alone
                ' decides how many slots are written.
                meisaiRow = htsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Item(i - 1)
                ' 市区町村名
                report.Text(String.Format("ShikuchosonName({0:00})", i), meisaiRow.ShikuchosonName)
                ' 従業者数
                report.Text(String.Format("JugyoshaSu({0:00})", i), HtsReportCommon.NRSetFormat(meisaiRow.NJugyoshaSu, "###,###", 7, False))
                ' 按分考慮国税額控除限度額
                report.Text(String.Format("AnbunKokuzeiKojoGendogaku({0:00})", i), HtsReportCommon.NRSetFormat(meisaiRow.NAnbunKokuzeiKojoGendogaku, "#,###,###,###,###", 19, True))
                ' 市区町村民税税率
                If meisaiRow.Zeiritsu <> 0 Then
                    ' A zero rate leaves the slot blank. The test reads Zeiritsu, while the
                    ' printed value comes from NZeiritsu.
                    report.Text(String.Format("Zeiritsu({0:00})", i), HtsReportCommon.NRSetFormat(meisaiRow.NZeiritsu, "#0.000", 6, False))
                End If
                ' 市区町村民税控除限度額
                report.Text(String.Format("ShichosonZeiKojoGendogaku({0:00})", i), HtsReportCommon.NRSetFormat(meisaiRow.NShichosonZeiKojoGendogaku, "#,###,###,###,###", 19, True))
                ' 補正後従業者数
                report.Text(String.Format("HoseigoJugyoshaSu({0:00})", i), HtsReportCommon.NRSetFormat(meisaiRow.NHoseigoJugyoshaSu, "###,###", 7, False))
            Next

            ' 全体行のある場合は、処理を行う
            If htsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Count > 0 Then
                ' 全体行の取得
                totalRow = htsC20x04x02Data.M_HtsC20x04x02.Item(0)

                ' 法人税額控除限度額
                report.Text("HojinzeiKojoGendogaku", HtsReportCommon.NRSetFormat(totalRow.NHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))
                ' 従業者数
                report.Text("JugyoshaSu", HtsReportCommon.NRSetFormat(totalRow.NJugyoshaSu, "###,###", 7, False))
                ' 按分後法人税額控除限度額
                report.Text("AnbunHojinzeiKojoGendogaku", HtsReportCommon.NRSetFormat(totalRow.NAnbunHojinzeiKojoGendogaku, "#,###,###,###,###", 19, True))
                ' 市区町村民税控除限度額
                report.Text("ShichosonZeiKojoGendogaku", HtsReportCommon.NRSetFormat(totalRow.NShichosonZeiKojoGendogaku, "#,###,###,###,###", 19, True))
                ' 補正後従業者数
                report.Text("HoseigoJugyoshaSu", HtsReportCommon.NRSetFormat(totalRow.NHoseigoJugyoshaSu, "###,###", 7, False))
            End If

            ' 化体データの設定
            report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                        & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                        & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' Packed like the From date above: the year goes through "####" and the month and day
            ' through "00", all joined with no separator.
            report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                        & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                        & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
        End Sub
#End Region

    End Class

End Namespace

' Fills the report form "Corht660" with the breakdown of special tax credit amounts from one data
' row. OutputEdit opens the form and checks the print kind held by the shared ReportCommonInfo
' instance. Only the Edit kind does the work: it sets the layers and the layout, calls
' EditDataSet, then closes the form. EditDataSet copies the table "M_HtsTokubetsuKojoMeisai" out
' of info.Data into a new typed set. It writes the client period and name, then every amount from
' the first row, and adds one fixed field when e-Tax output is on.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
''' <summary>
''' 特別税額控除額の特別控除額の内訳書 _ 別表06(6) エッジインスタンス
''' </summary>
<ClassVersion("11.4.0")> Public Class HtsB06x06Edit
    Inherits EditBase

    ''' <summary>
    ''' エッジ
    ''' </summary>
    ''' <param name="report">出力元情報</param>
    ''' <param name="info">出力対象情報</param>
    Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)

        'フォームオープン
        Dim IsOpen As Boolean = False

        Try

            'フォームオープン
            report.FormOpen("Corht660", False)
            ' Set only after FormOpen returns, so if the open call itself throws, the handler does
            ' not try to close a form that never opened.
            IsOpen = True

            ' Only the Edit case below has statements. The Tyohyo and Tyohyo_NoFileOpen cases, and
            ' any value not listed, leave this Select with no further action.
            Select Case ReportCommonInfo.Instance.PrintSyurui

                Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Tyohyo

                Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Tyohyo_NoFileOpen

                ' The order is layers, then positions, then data, then close, so that every field
                ' is placed before it is filled.
                Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Edit

                    ' レイヤ
                    report.LayerSet("A,B")

                    ' レイアウト位置設定
                    Me.PositionSetting(report, info)

                    'データセット
                    Call EditDataSet(report, info)

                    'フォームクローズ
                    report.FormClose()
                    ' Cleared once the form is closed, so that the handler does not close the form
                    ' a second time.
                    IsOpen = False

            End Select

        Catch ex As Exception
            ' Any exception from the open form, layout or data steps closes the form first and is
            ' then passed on to the caller.
            If IsOpen Then
                'フォームクローズ
                report.FormClose()
            End If
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <param name="report">出力情報</param>
    ''' <param name="info">帳票オブジェクト</param>
    Public Sub EditDataSet(report As EngineBase, info As OutputInfoItem)

        ' A Static local, so the list is built once per instance and reused on later calls. It
        ' holds 87 names in 29 triples, each triple being KojoKanogaku, ChokaKoseigaku and
        ' SpecialKojogaku for one credit, for the previous-period total (ZenkiKei) or the current
        ' period (Toki). Each string is both a form field name and a column name of the row.
        Static itemNames As List(Of String) = New List(Of String) From {
            "ShikenkenkyuhiKanogakuToki",
            "ShikenkenkyuhiChokaKoseigakuToki",
            "ShikenkenkyuhiSpecialKojogakuToki",
            "ChushoShikenkenkyuhiKojoKanogakuToki",
            "ChushoShikenkenkyuhiChokaKoseigakuToki",
            "ChushoShikenkenkyuhiSpecialKojogakuToki",
            "SpecialShikenkenkyuhiKojoKanogakuToki",
            "SpecialShikenkenkyuhiChokaKoseigakuToki",
            "SpecialShikenkenkyuhiSpecialKojogakuToki",
            "ChushoKikaishutokuKojoKanogakuZenkiKei",
            "ChushoKikaishutokuChokaKoseigakuZenkiKei",
            "ChushoKikaishutokuSpecialKojogakuZenkiKei",
            "ChushoKikaishutokuKojoKanogakuToki",
            "ChushoKikaishutokuChokaKoseigakuToki",
            "ChushoKikaishutokuSpecialKojogakuToki",
            "OkinawaKikaishutokuKojoKanogakuZenkiKei",
            "OkinawaKikaishutokuChokaKoseigakuZenkiKei",
            "OkinawaKikaishutokuSpecialKojogakuZenkiKei",
            "OkinawaKikaishutokuKojoKanogakuToki",
            "OkinawaKikaishutokuChokaKoseigakuToki",
            "OkinawaKikaishutokuSpecialKojogakuToki",
            "KokkasenryakuKikaishutokuKojoKanogakuToki",
            "KokkasenryakuKikaishutokuChokaKoseigakuToki",
            "KokkasenryakuKikaishutokuSpecialKojogakuToki",
            "KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki",
            "KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki",
            "KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki",
            "ChiikiKeizaiKikaishutokuKojoKanogakuToki",
            "ChiikiKeizaiKikaishutokuChokaKoseigakuToki",
            "ChiikiKeizaiKikaishutokuSpecialKojogakuToki",
            "ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki",
            "ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki",
            "ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki",
            "ChiikiKatsuryokuKoyozokaKojoKanogakuToki",
            "ChiikiKatsuryokuKoyozokaChokaKoseigakuToki",
            "ChiikiKatsuryokuKoyozokaSpecialKojogakuToki",
            "ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki",
            "ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki",
            "ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki",
            "NinteiKokyoKifuKojoKanogakuToki",
            "NinteiKokyoKifuChokaKoseigakuToki",
            "NinteiKokyoKifuSpecialKojogakuToki",
            "ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei",
            "ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei",
            "ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei",
            "ChushoTokuteiKeieiKojoKojoKanogakuToki",
            "ChushoTokuteiKeieiKojoChokaKoseigakuToki",
            "ChushoTokuteiKeieiKojoSpecialKojogakuToki",
            "KyuyoUpKojoKanogakuZenkiKei",
            "KyuyoChokaKoseigakuZenkiKei",
            "KyuyoSpecialKojogakuZenkiKei",
            "KyuyoUpKojoKanogakuToki",
            "KyuyoChokaKoseigakuToki",
            "KyuyoSpecialKojogakuToki",
            "NinteiKodoJohoSetsubiKojoKanogakuToki",
            "NinteiKodoJohoSetsubiChokaKoseigakuToki",
            "NinteiKodoJohoSetsubiSpecialKojogakuToki",
            "JigyoTekioSetsubiKojoKanogakuJyohoToki",
            "JigyoTekioSetsubiChokaKoseigakuJyohoToki",
            "JigyoTekioSetsubiSpecialKojogakuJyohoToki",
            "JigyoTekioSetsubiKojoKanogakuKurinobeToki",
            "JigyoTekioSetsubiChokaKoseigakuKurinobeToki",
            "JigyoTekioSetsubiSpecialKojogakuKurinobeToki",
            "JigyoTekioSetsubiKojoKanogakuKoritsukaToki",
            "JigyoTekioSetsubiChokaKoseigakuKoritsukaToki",
            "JigyoTekioSetsubiSpecialKojogakuKoritsukaToki",
            "SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei",
            "SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei",
            "SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei",
            "SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei",
            "SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei",
            "SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei",
            "SangyoKyosoryokuHandotaiKojoKanogakuToki",
            "SangyoKyosoryokuHandotaiChokaKoseigakuToki",
            "SangyoKyosoryokuHandotaiSpecialKojogakuToki",
            "SangyoKyosoryokuTokuteiKojoKanogakuToki",
            "SangyoKyosoryokuTokuteiChokaKoseigakuToki",
            "SangyoKyosoryokuTokuteiSpecialKojogakuToki",
            "FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei",
            "FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei",
            "FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei",
            "FukkoSangyoKikaiShutokuKojoKanogakuToki",
            "FukkoSangyoKikaiShutokuChokaKoseigakuToki",
            "FukkoSangyoKikaiShutokuSpecialKojogakuToki",
            "FukkoSangyoKoyoKojoKanogakuToki",
            "FukkoSangyoKoyoChokaKoseigakuToki",
            "FukkoSangyoKoyoSpecialKojogakuToki"
        }

        Dim table As HtsTokubetsuKojoMeisaiData = New HtsTokubetsuKojoMeisaiData()
        ' Merging the named table from info.Data into a fresh typed set lets the typed row
        ' accessors below be used.
        table.Merge(info.Data.Tables("M_HtsTokubetsuKojoMeisai"))

        ' 提出先
        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
        ' The period bounds and the client name come from UserContext.Komonsaki, not from the
        ' merged table.
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))
        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        ' Only the first row is printed. If the merged table has no rows, this indexer throws, and
        ' OutputEdit then closes the form and passes the error on.
        Dim m_HtsTokubetsuKojoMeisai As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow = table.M_HtsTokubetsuKojoMeisai(0)

        ' These six fields are read through typed properties. Every amount on the form uses the
        ' same pattern, width and flag with NRSetFormat, so the columns line up.
        report.Text("TokiKojoKanogaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTokiKojoKanogaku, "#,###,###,###,###", 19, True))
        report.Text("TokiHojinzeigaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTokiHojinzeigaku, "#,###,###,###,###", 19, True))
        report.Text("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NShikenKenkyuKobetsuHojinzeiSpecialKojogaku, "#,###,###,###,###", 19, True))
        report.Text("TokiZeigakuKijyunGaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTokiZeigakuKijyunGaku, "#,###,###,###,###", 19, True))
        report.Text("TokubetsuKojogaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTokubetsuKojogaku, "#,###,###,###,###", 19, True))
        report.Text("HojinzeigakuChokagaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NHojinzeigakuChokagaku, "#,###,###,###,###", 19, True))
        ' The field and the column share a name, so one loop covers all 87 detail cells. For
        ' example, "ChushoKikaishutokuKojoKanogakuToki" reads the column of that name and writes
        ' it to the field of that name.
        For Each itemName As String In itemNames
            ' The row indexer looks the column up by its name. A name in the list that has no
            ' matching column throws ArgumentException, which aborts the fill part way through.
            report.Text(itemName, HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai(itemName), "#,###,###,###,###", 19, True))
        Next

        ' The three totals are written after the detail cells. They are read as stored in the row
        ' and are not summed here.
        report.Text("TotalKojoKanogaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTotalKojoKanogaku, "#,###,###,###,###", 19, True))
        report.Text("TotalChokaKoseigaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTotalChokaKoseigaku, "#,###,###,###,###", 19, True))
        report.Text("TotalSpecialKojogaku", HtsReportCommon.NRSetFormat(m_HtsTokubetsuKojoMeisai.NTotalSpecialKojogaku, "#,###,###,###,###", 19, True))

        ' The "DEN-TEKIYONENDO" field is written only for e-Tax output, and always with the same
        ' fixed literal.
        If ReportCommonInfo.Instance.Etax Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

        ' The copied set is released only after every field has been written from its row.
        table.Dispose()

    End Sub

End Class
End Namespace

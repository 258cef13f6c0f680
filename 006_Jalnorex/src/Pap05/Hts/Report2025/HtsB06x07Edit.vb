' Fills one report form with a single record's amounts, dates, marks and strike-through lines for
' the customer copy. OutputEdit opens the form. Only when the shared print kind is Kokyaku does it
' select layers A, B and C, apply the layout, call EditDataSet and close the form; the other print
' kinds write no fields. EditDataSet copies three tables from info into typed datasets and reads
' row 0 of each. The period dates and the client name come from UserContext rather than from the
' rows.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' Report editor for one form. It meets the EditBase contract by overriding OutputEdit, while
''' EditDataSet is public and expects the form to be already open, layered and laid out.
''' </summary>
Public Class HtsB06x07Edit
    Inherits EditBase


    ''' <summary>
    ''' 帳票出力の編集処理 (ベーステーブル)
    ''' </summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <param name="info">出力対象データセットのリスト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Form identifier handed to FormOpen; it selects which layout the engine loads.
        Const KEPI = "Corht670"
        ' fOpen is True only between a successful FormOpen and the matching FormClose, so the
        ' Catch block closes the form only when it is actually open.
        Dim fOpen As Boolean = False

        Try
            report.FormOpen(KEPI, False)
            fOpen = True

            ' The print kind comes from a shared singleton, not from info, so the same data
            ' produces output only when the global setting is Kokyaku. NoPrint and Bank write no
            ' fields.
            Select Case ReportCommonInfo.Instance.PrintSyurui

                Case PrintSyurui.NoPrint

                    '印刷無し

                Case PrintSyurui.Bank
                    '行内用紙出力

                Case PrintSyurui.Kokyaku
                    '顧客控出力(A,B,C)

                    Dim layerCode As String = "A,B,C"

                    ' レイヤー制御付きでカレントページを設定する
                    report.LayerSet(layerCode)

                    ' 別表のレイアウトを設定する
                    PositionSetting(report, info)

                    ' ★データセットの数だけ出力する場合は本処理を使用
                    EditDataSet(report, info)
                    '帳票クローズ
                    report.FormClose()
                    ' Cleared after the normal close so the Catch block does not close the form a
                    ' second time.
                    fOpen = False

            End Select

        Catch ex As Exception
            ' If FormOpen itself fails, fOpen is still False and no close is attempted. In every
            ' case the exception is passed on to the caller.
            If fOpen = True Then
                report.FormClose()
            End If
            Throw ex
        End Try
    End Sub

    Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Merge copies the generic tables from info.Data into typed datasets, so the code below
        ' can use typed row properties instead of column names.
        Dim htsBasic As New HtsBasicInfoData
        Dim htsDataSet As New HtsB06x07Data
        Dim htsb06x09 As New HtsB06x09Data

        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        htsDataSet.Merge(info.Data.Tables("M_HtsB06x07"))
        htsb06x09.Merge(info.Data.Tables("M_HtsB06x09"))

        ' Row 0 is taken without a count check, so each of the three tables needs at least one
        ' row. An empty table makes this indexing throw, and OutputEdit then closes the form and
        ' rethrows.
        Dim basic = htsBasic.M_HtsBasicInfo(0)

        Dim beppyoRow As HtsB06x07Data.M_HtsB06x07Row = htsDataSet.M_HtsB06x07(0)
        ' The B06x09 row is read here only for SetsuritsuJigyonendoKbn, which decides whether the
        ' income-requirement marks appear at all.
        Dim htsB06x09Row As HtsB06x09Data.M_HtsB06x09Row = htsb06x09.M_HtsB06x09(0)

        ' 事業年度の書き出し
        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))        ' 事業年度(自)
        ' Both period dates come from the current client in UserContext, not from the row, so they
        ' follow whichever client is active when the report runs.
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))            ' 事業年度(至)

        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        ' Capital uses a pattern ending in 0, unlike the all-# patterns used for the other
        ' amounts. The width arguments (19 here, 13 for the employee count) set the field sizes on
        ' the form.
        report.Text("KimatsuShihonkinGaku", Strings.RSetFormat(beppyoRow.KimatsuShihonkinGaku, "#,###,###,###,##0", 19, True))
        report.Text("KimatsujugyoinSu", Strings.RSetFormat(beppyoRow.KimatsujugyoinSu, "###,###,###", 13, True))
        report.Text("KeizokuKoyoKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.KeizokuKoyoKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("KeizokuKoyoHikakuKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.KeizokuKoyoHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("KeizokuKoyoZokaRate", Strings.RSetFormat(beppyoRow.KeizokuKoyoZokaRate, "0.00000", 9, True))
        ' The client period start is compared with a fixed cutoff. A start on or after the cutoff
        ' hides the four strike lines over requirement 2; an earlier start shows them. Both
        ' branches set all four lines, so their state never depends on the form default.
        If DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineR-O", False)
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineR-U", False)
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineL-O", False)
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineL-U", False)
        Else

            report.Visible("KeizokuKoyoTekiyoYoken2DelLineR-O", True)
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineR-U", True)
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineL-O", True)
            report.Visible("KeizokuKoyoTekiyoYoken2DelLineL-U", True)
        End If
        ' Each boolean chooses exactly one mark of a Gaito/Higaito pair. False shows Higaito and
        ' hides Gaito; True does the reverse. The same pattern repeats for the flags that follow.
        If beppyoRow.KeizokuKoyoTekiyoYoken2 = False Then
            report.Visible("KeizokuKoyoTekiyoYoken2-Gaito", False)  '該当
            report.Visible("KeizokuKoyoTekiyoYoken2-Higaito", True)  '非該当
        Else
            report.Visible("KeizokuKoyoTekiyoYoken2-Gaito", True)  '該当
            report.Visible("KeizokuKoyoTekiyoYoken2-Higaito", False)  '非該当
        End If
        If beppyoRow.KeizokuKoyoTekiyoYoken3 = False Then
            report.Visible("KeizokuKoyoTekiyoYoken3-Gaito", False)  '該当
            report.Visible("KeizokuKoyoTekiyoYoken3-Higaito", True)  '非該当
        Else
            report.Visible("KeizokuKoyoTekiyoYoken3-Gaito", True)  '該当
            report.Visible("KeizokuKoyoTekiyoYoken3-Higaito", False)  '非該当
        End If
        If beppyoRow.SangyoKyosoSpecialKojoHantei1 = False Then
            report.Visible("SangyoKyosoSpecialKojoHantei1-Gaito", False)  '該当
            report.Visible("SangyoKyosoSpecialKojoHantei1-Higaito", True)  '非該当
        Else
            report.Visible("SangyoKyosoSpecialKojoHantei1-Gaito", True)  '該当
            report.Visible("SangyoKyosoSpecialKojoHantei1-Higaito", False)  '非該当
        End If

        ' This amount comes from the basic-info row, not from the B06x07 row like its neighbours.
        report.Text("KokunaiSetsubiToshiGaku", Strings.RSetFormat(basic.KokunaiSetsubiToshiGaku, "#,###,###,###,###", 19, True))
        report.Text("TokiShokyakuSogaku", Strings.RSetFormat(beppyoRow.TokiShokyakuSogaku, "#,###,###,###,###", 19, True))
        If beppyoRow.TokuteizeigakuKojoKiteiTekiyoHantei = False Then
            report.Visible("TokuteizeigakuKojoKiteiTekiyoHantei-gaito", False)  '該当
            report.Visible("TokuteizeigakuKojoKiteiTekiyoHantei-Higaito", True)  '非該当
        Else
            report.Visible("TokuteizeigakuKojoKiteiTekiyoHantei-gaito", True)  '該当
            report.Visible("TokuteizeigakuKojoKiteiTekiyoHantei-Higaito", False)  '非該当
        End If
        If beppyoRow.KokunaisetsubiTekiyoYoken = False Then
            report.Visible("KokunaisetsubiTekiyoYoken-Gaito", False)  '該当
            report.Visible("KokunaisetsubiTekiyoYoken-Higaito", True)  '非該当
        Else
            report.Visible("KokunaisetsubiTekiyoYoken-Gaito", True)  '該当
            report.Visible("KokunaisetsubiTekiyoYoken-Higaito", False)  '非該当
        End If
        If beppyoRow.SangyoKyosoSpecialKojoHantei2 = False Then
            report.Visible("SangyoKyosoSpecialKojoHantei2-Gaito", False)  '該当
            report.Visible("SangyoKyosoSpecialKojoHantei2-Higaito", True)  '非該当
        Else
            report.Visible("SangyoKyosoSpecialKojoHantei2-Gaito", True)  '該当
            report.Visible("SangyoKyosoSpecialKojoHantei2-Higaito", False)  '非該当
        End If
        report.Text("KijunShotokuKingaku", Strings.RSetFormat(beppyoRow.KijunShotokuKingaku, "#,###,###,###,###", 19, True))

        report.Text("KijunShotokuKingakuBunshi", Strings.RSetFormat(beppyoRow.KijunShotokuKingakuBunshi, "##", 2, True))
        report.Text("ZenJigyonendoKijunShotokuKingakuKei", Strings.RSetFormat(beppyoRow.ZenJigyonendoKijunShotokuKingakuKei, "#,###,###,###,###", 19, True))

        ' When the B06x09 flag is True, both marks are hidden and ShotokuKingakuTekiyoYoken is
        ' ignored. When it is False, ShotokuKingakuTekiyoYoken picks the mark in the usual way.
        If htsB06x09Row.SetsuritsuJigyonendoKbn Then
            report.Visible("ShotokuKingakuTekiyoYoken-Gaito", False)  '該当
            report.Visible("ShotokuKingakuTekiyoYoken-Higaito", False)  '非該当
        Else
            If beppyoRow.ShotokuKingakuTekiyoYoken = False Then
                report.Visible("ShotokuKingakuTekiyoYoken-Gaito", False)  '該当
                report.Visible("ShotokuKingakuTekiyoYoken-Higaito", True)  '非該当
            Else
                report.Visible("ShotokuKingakuTekiyoYoken-Gaito", True)  '該当
                report.Visible("ShotokuKingakuTekiyoYoken-Higaito", False)  '非該当
            End If
        End If
        ' Each optional period date is written only when its column is not null. A null date
        ' leaves the field unwritten, with no placeholder.
        If beppyoRow.IsZenJigyoNendoJigyoNendoFromNull = False Then
            report.Text("ZenJigyoNendoJigyoNendoFrom", HtsReportCommon.CreateDateString(beppyoRow.NZenJigyoNendoJigyoNendoFrom, True, False)) ' 前事業年度事業年度(自)
        End If
        If beppyoRow.IsZenJigyoNendoJigyoNendoToNull = False Then
            report.Text("ZenJigyoNendoJigyoNendoTo", HtsReportCommon.CreateDateString(beppyoRow.NZenJigyoNendoJigyoNendoTo, True, False)) ' 前事業年度事業年度(至)
        End If
        If beppyoRow.IsTokuteiKikanJigyoNendoFromNull = False Then
            report.Text("TokuteiKikanJigyoNendoFrom", HtsReportCommon.CreateDateString(beppyoRow.NTokuteiKikanJigyoNendoFrom, True, False)) ' 特定期間事業年度(自)
        End If
        If beppyoRow.IsTokuteiKikanJigyoNendoToNull = False Then
            report.Text("TokuteiKikanJigyoNendoTo", HtsReportCommon.CreateDateString(beppyoRow.NTokuteiKikanJigyoNendoTo, True, False)) ' 特定期間事業年度(至)
        End If

        ' Each item below is written from three separate columns, with the Tekiyo, ZenJigyoNendo
        ' and Tokutei prefixes, all in the same 19-wide amount pattern.
        report.Text("TekiyoKoyoshaKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.TekiyoKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.ZenJigyoNendoKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("TokuteiKoyoshaKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.TokuteiKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("TekiyoKyuyoTashaShiharaiGaku", Strings.RSetFormat(beppyoRow.TekiyoKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
        report.Text("ZenJigyoNendoKyuyoTashaShiharaiGaku", Strings.RSetFormat(beppyoRow.ZenJigyoNendoKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
        report.Text("TokuteiKyuyoTashaShiharaiGaku", Strings.RSetFormat(beppyoRow.TokuteiKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
        report.Text("TekiyoKoyoAnteiJoseiGaku", Strings.RSetFormat(beppyoRow.TekiyoKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
        report.Text("ZenJigyoNendoKoyoAnteiJoseiGaku", Strings.RSetFormat(beppyoRow.ZenJigyoNendoKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
        report.Text("TokuteiKoyoAnteiJoseiGaku", Strings.RSetFormat(beppyoRow.TokuteiKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))

        report.Text("TekiyoSashihikiGaku", Strings.RSetFormat(beppyoRow.TekiyoSashihikiGaku, "#,###,###,###,###", 19, True))
        report.Text("ZenJigyoNendoSashihikiGaku", Strings.RSetFormat(beppyoRow.ZenJigyoNendoSashihikiGaku, "#,###,###,###,###", 19, True))
        report.Text("TokuteiSashihikiGaku", Strings.RSetFormat(beppyoRow.TokuteiSashihikiGaku, "#,###,###,###,###", 19, True))

        ' The rounded-up month count from basic info is printed only when the row's month count is
        ' nonzero; the row's count is still written on the next line either way. Both calls omit
        ' the fourth RSetFormat argument used elsewhere.
        If beppyoRow.TokuteiKikanJigyoNendoTsukisu <> 0 Then
            report.Text("JigyoNendoTsukiRoundUp", Strings.RSetFormat(basic.JigyoNendoTsukiRoundUp, "##", 2))
        End If
        report.Text("TokuteiKikanJigyoNendoTsukisu", Strings.RSetFormat(beppyoRow.TokuteiKikanJigyoNendoTsukisu, "##", 2))
        report.Text("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
        report.Text("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", Strings.RSetFormat(beppyoRow.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))

        ' The depreciation figures are copied straight from the row; no totals are computed here.
        report.Text("SonEkiGenkaShokyakuhi", Strings.RSetFormat(beppyoRow.SonEkiGenkaShokyakuhi, "#,###,###,###,###", 19, True))
        report.Text("TokubetsuShokyakuJumbikinTsumitateGaku", Strings.RSetFormat(beppyoRow.TokubetsuShokyakuJumbikinTsumitateGaku, "#,###,###,###,###", 19, True))
        report.Text("GenkaShokyakuhiTotal", Strings.RSetFormat(beppyoRow.GenkaShokyakuhiTotal, "#,###,###,###,###", 19, True))

    End Sub
End Class
End Namespace

' Fills the fixed-layout form "CORHT06x24" from three typed datasets carried in the output info,
' for the heat-paper print type only. OutputEdit opens the form, then, for that print type,
' selects layers A and B, runs PositionSetting and hands off to EditDataSet, which writes every
' field before the form is closed. EditDataSet reads the first row of each dataset and formats its
' amounts, rates and flags into named form fields. Several fields are written only when a value
' matches a fixed rate, and the apply-section flag decides which limit amount prints zero as a
' digit.
Imports Strings = Jalnorex.Pap05.Framework.Library.Strings

Namespace Pap05.Hts.Report2025
Public Class HtsB06x24Edit
    Inherits Jalnorex.Pap05.Framework.Report.Engine.EditBase

    ''' <summary>帳票出力イベント</summary>
    ''' <param name="Report">帳票クラス用の<see cref="Jalnorex.Pap05.Framework.Report.Engine.EngineBase">EngineBase</see>オブジェクト</param>
    ''' <param name="info">データセット等の情報格納オブジェクト<see cref="OutputInfoItem">OutputInfoItem</see></param>
    ''' <remarks>帳票出力を行う処理をここに記述します</remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' The form is opened under this name, and the layer and field names used below are looked
        ' up on it.
        Dim formName As String = "CORHT06x24"
        Dim formOpen As Boolean = False

        Try
            ' formOpen is set only after FormOpen returns, so a failed open never leads to a
            ' FormClose in the Catch block.
            Report.FormOpen(formName, False)
            formOpen = True

            ' The print type is a singleton shared by the report run, so every edit class sees the
            ' same value for one output job.
            Select Case Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui
                ' Both of these cases leave the Sub straight away, before any layer is set or
                ' field is written.
                Case Framework.Report.Engine.PrintSyurui.NoInsatsu : Exit Sub
                Case Framework.Report.Engine.PrintSyurui.Return_ : Exit Sub
                Case Framework.Report.Engine.PrintSyurui.Neppyo
                    ' Layers are chosen before positions and data are written, so that those
                    ' writes land on layers A and B.
                    Report.LayerSet("A,B")

                    Call PositionSetting(Report, info)

                    EditDataSet(Report, info)

                    ' formOpen is cleared right after the close, so an exception from here on
                    ' cannot close the form a second time.
                    Report.FormClose()
                    formOpen = False

            End Select
        Catch ex As Exception
            ' Any exception closes a still-open form first and is then passed on to the caller.
            If formOpen Then
                Report.FormClose()
            End If

            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Copies the three source tables into new typed datasets and writes one form page from their
    ''' first rows. Each table must hold at least one row, because indexing row 0 of an empty typed
    ''' table throws before any field is written.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        Dim HtsB06x24Data As Hts.Data2025.HtsB06x24Data = New Hts.Data2025.HtsB06x24Data
        Dim HtsB06x07Data As Hts.Data2025.HtsB06x07Data = New Hts.Data2025.HtsB06x07Data
        Dim HtsBasicInfoData As Hts.Data2025.HtsBasicInfoData = New Hts.Data2025.HtsBasicInfoData

        ' Merge brings the rows into the matching typed table, so the columns can be read through
        ' typed properties below.
        HtsB06x24Data.Merge(info.Data.Tables("M_HtsB06x24"))
        HtsB06x07Data.Merge(info.Data.Tables("M_HtsB06x07"))
        HtsBasicInfoData.Merge(info.Data.Tables("M_HtsBasicInfo"))

        Dim B06x24Row As Hts.Data2025.HtsB06x24Data.M_HtsB06x24Row = HtsB06x24Data.M_HtsB06x24(0)
        Dim B06x07Row As Hts.Data2025.HtsB06x07Data.M_HtsB06x07Row = HtsB06x07Data.M_HtsB06x07(0)
        Dim MstRow As Hts.Data2025.HtsBasicInfoData.M_HtsBasicInfoRow = HtsBasicInfoData.M_HtsBasicInfo(0)

        ' Unqualified members inside this block come from the B06x24 row; the B06x07 row is named
        ' in full where it is used.
        With B06x24Row

            'ヘッダー情報（判定年月日）
            report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

            ''法人名
            report.Text("KomonsakiName", UserContext.Komonsaki.Name)

            ' Amount fields use an all-# pattern, which under .NET custom format rules has no
            ' required digit, so a zero amount prints as blank.
            report.Text("KimatsuShihonkinGaku", Strings.RSetFormat(.KimatsuShihonkinGaku, "#,###,###,###,###", 19, True))

            ' The year-end headcount is the one value taken from the B06x07 row.
            report.Text("KimatsujugyoinSu", Strings.RSetFormat(B06x07Row.KimatsujugyoinSu, "###,###,###", 13, True))

            ' A False flag clears the field, and True prints the literal mark.
            If .TekiyoKahiKbn = False Then
                report.Text("TekiyoKahiKbn", "")
            Else
                report.Text("TekiyoKahiKbn", "可")
            End If

            report.Text("KoyoshaKyuyoGaku", Strings.RSetFormat(.KoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("HikakuKoyoShaKyuyoGaku", Strings.RSetFormat(.HikakuKoyoShaKyuyoGaku, "#,###,###,###,###", 19, True))
            ' Increase amounts end in 0, so a zero increase still prints as "0" instead of being
            ' left blank.
            report.Text("ShikyuZokaKoyoshaKyuyoZokaGaku", Strings.RSetFormat(.ShikyuZokaKoyoshaKyuyoZokaGaku, "#,###,###,###,##0", 19, True))
            report.Text("KoyoshaKyuyoShikyuZokaRate", Strings.RSetFormat(.KoyoshaKyuyoShikyuZokaRate, "0.00000", 11, True))
            report.Text("ChoseiKoyoshaKyuyoGaku", Strings.RSetFormat(.ChoseiKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("ChoseiHikakuKoyoshaKyuyoGaku", Strings.RSetFormat(.ChoseiHikakuKoyoshaKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("ChoseiKoyoshaKyuyoShikyuZokaGaku", Strings.RSetFormat(.ChoseiKoyoshaKyuyoShikyuZokaGaku, "#,###,###,###,##0", 19, True))

            ' The continuing-employee block is skipped when TekiyoKbn2 is "2", so those four
            ' fields stay unset for the third apply section.
            If .TekiyoKbn2 <> "2" Then

                report.Text("KeizokuKoyoshaKyuyoShikyuGaku", Strings.RSetFormat(.KeizokuKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                report.Text("KeizokuKoyoshaHikakuKyuyoShikyuGaku", Strings.RSetFormat(.KeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                report.Text("KeizokuKoyoshaKyuyoShikyuZokaGaku", Strings.RSetFormat(.KeizokuKoyoshaKyuyoShikyuZokaGaku, "#,###,###,###,##0", 19, True))
                report.Text("KeizokuKoyoshaKyuyoShikyuZokaRate", Strings.RSetFormat(.KeizokuKoyoshaKyuyoShikyuZokaRate, "0.00000", 11, True))

            End If

            report.Text("KyoikuKunrenhiGaku", Strings.RSetFormat(.KyoikuKunrenhiGaku, "#,###,###,###,###", 19, True))
            report.Text("HikakuKyoikuKunrenhiGaku", Strings.RSetFormat(.HikakuKyoikuKunrenhiGaku, "#,###,###,###,###", 19, True))
            report.Text("KyoikuKunrenhiZokaGaku", Strings.RSetFormat(.KyoikuKunrenhiZokaGaku, "#,###,###,###,##0", 19, True))
            report.Text("KyoikuKunrenhiZokaRate", Strings.RSetFormat(.KyoikuKunrenhiZokaRate, "0.00000", 11, True))
            report.Text("KoyoshaKyuyoHiKyoikuKunrenhiRate", Strings.RSetFormat(.KoyoshaKyuyoHiKyoikuKunrenhiRate, "0.00000", 11, True))
            report.Text("KojoTaishoKyuyoZokaGaku", Strings.RSetFormat(.KojoTaishoKyuyoZokaGaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoshaKyuyoShikyuZokaKojoGaku", Strings.RSetFormat(.KoyoshaKyuyoShikyuZokaKojoGaku, "#,###,###,###,###", 19, True))
            report.Text("KoyoshaKyuyoShikyuZokaGaku", Strings.RSetFormat(.KoyoshaKyuyoShikyuZokaGaku, "#,###,###,###,##0", 19, True))

            ' The rate is printed only when it equals one of these exact decimals, so any other
            ' value, such as 0.12, leaves the field unset; 0.05 prints as "0.05".
            If .Dai1TekiyoKeizokuKyuyoZokaRateOver2 = 0.05D OrElse
               .Dai1TekiyoKeizokuKyuyoZokaRateOver2 = 0.1D OrElse
               .Dai1TekiyoKeizokuKyuyoZokaRateOver2 = 0.15D Then

                report.Text("Dai1TekiyoKeizokuKyuyoZokaRateOver2", Strings.RSetFormat(.Dai1TekiyoKeizokuKyuyoZokaRateOver2, "0.00", 4, False))

            End If

            ' Each of these rate checks accepts one value only, so the same rate prints in one
            ' section but may be ignored in another.
            If .Dai1TekiyoKyoikuKunrenhiZokaRateOver2 = 0.05D Then
                report.Text("Dai1TekiyoKyoikuKunrenhiZokaRateOver2", Strings.RSetFormat(.Dai1TekiyoKyoikuKunrenhiZokaRateOver2, "0.00", 4, False))
            End If

            If .Dai1KuruminEruboshiRate = 0.05D Then
                report.Text("Dai1KuruminEruboshiRate", Strings.RSetFormat(.Dai1KuruminEruboshiRate, "0.00", 4, False))
            End If

            ' TekiyoKbn2 picks the apply section whose limit amount keeps a required digit: for
            ' "0", a zero Dai1 limit prints "0", while the Dai2 and Dai3 limits go through the
            ' all-# pattern and a zero there prints blank.
            If .TekiyoKbn2 = "0" Then

                report.Text("Dai1TekiyoZeigakuKojoGendoGaku2", Strings.RSetFormat(.Dai1TekiyoZeigakuKojoGendoGaku2, "#,###,###,###,##0", 19, True))

            Else

                report.Text("Dai1TekiyoZeigakuKojoGendoGaku2", Strings.RSetFormat(.Dai1TekiyoZeigakuKojoGendoGaku2, "#,###,###,###,###", 19, True))

            End If

            If .Dai2TekiyoKeizokuKyuyoZokaRateOver2 = 0.15D Then
                report.Text("Dai2TekiyoKeizokuKyuyoZokaRateOver2", Strings.RSetFormat(.Dai2TekiyoKeizokuKyuyoZokaRateOver2, "0.00", 4, False))
            End If

            If .Dai2TekiyoKyoikuKunrenhiZokaRateOver2 = 0.05D Then
                report.Text("Dai2TekiyoKyoikuKunrenhiZokaRateOver2", Strings.RSetFormat(.Dai2TekiyoKyoikuKunrenhiZokaRateOver2, "0.00", 4, False))
            End If

            If .Dai2KuruminEruboshiRate = 0.05D Then
                report.Text("Dai2KuruminEruboshiRate", Strings.RSetFormat(.Dai2KuruminEruboshiRate, "0.00", 4, False))
            End If

            ' For "1" only the Dai2 limit gets the required digit; with Dai1 and Dai3 at zero,
            ' those two print blank while Dai2 prints "0".
            If .TekiyoKbn2 = "1" Then

                report.Text("Dai2TekiyoZeigakuKojoGendoGaku2", Strings.RSetFormat(.Dai2TekiyoZeigakuKojoGendoGaku2, "#,###,###,###,##0", 19, True))

            Else

                report.Text("Dai2TekiyoZeigakuKojoGendoGaku2", Strings.RSetFormat(.Dai2TekiyoZeigakuKojoGendoGaku2, "#,###,###,###,###", 19, True))

            End If

            If .Dai3TekiyoKeizokuKyuyoZokaRateOver2 = 0.15D Then
                report.Text("Dai3TekiyoKeizokuKyuyoZokaRateOver2", Strings.RSetFormat(.Dai3TekiyoKeizokuKyuyoZokaRateOver2, "0.00", 4, False))
            End If

            If .Dai3TekiyoKyoikuKunrenhiZokaRateOver2 = 0.1D Then
                ' This rate uses a one-decimal pattern, so 0.1 prints as "0.1", unlike the
                ' two-decimal rates around it.
                report.Text("Dai3TekiyoKyoikuKunrenhiZokaRateOver2", Strings.RSetFormat(.Dai3TekiyoKyoikuKunrenhiZokaRateOver2, "0.0", 4, False))
            End If

            If .Dai3KuruminEruboshiRate = 0.05D Then
                report.Text("Dai3KuruminEruboshiRate", Strings.RSetFormat(.Dai3KuruminEruboshiRate, "0.00", 4, False))
            End If

            ' For "2" the Dai3 limit is the one that shows a zero amount as "0".
            If .TekiyoKbn2 = "2" Then

                report.Text("Dai3TekiyoZeigakuKojoGendoGaku2", Strings.RSetFormat(.Dai3TekiyoZeigakuKojoGendoGaku2, "#,###,###,###,##0", 19, True))

            Else

                report.Text("Dai3TekiyoZeigakuKojoGendoGaku2", Strings.RSetFormat(.Dai3TekiyoZeigakuKojoGendoGaku2, "#,###,###,###,###", 19, True))

            End If

            ' These tax and carry-forward totals print without condition, each under the
            ' blank-on-zero amount pattern.
            report.Text("HojinZeugakuChoseimaeHojinzeiGaku", Strings.RSetFormat(.HojinZeugakuChoseimaeHojinzeiGaku, "#,###,###,###,###", 19, True))
            report.Text("HojinTokiKijungaku", Strings.RSetFormat(.HojinTokiKijungaku, "#,###,###,###,###", 19, True))
            report.Text("HojinTokizeiKojoKanogakuResult", Strings.RSetFormat(.HojinTokizeiKojoKanogakuResult, "#,###,###,###,###", 19, True))
            report.Text("HojinZeiChokaKoseiGaku", Strings.RSetFormat(.HojinZeiChokaKoseiGaku, "#,###,###,###,###", 19, True))
            report.Text("TokiZeigakuKojoGaku", Strings.RSetFormat(.TokiZeigakuKojoGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenkiSashihikiTokiZeigakuKijyunZangaku", Strings.RSetFormat(.ZenkiSashihikiTokiZeigakuKijyunZangaku, "#,###,###,###,###", 19, True))
            report.Text("ZenkiKurikoshiZeigakuKojoGendoChokaGaku", Strings.RSetFormat(.ZenkiKurikoshiZeigakuKojoGendoChokaGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenkiKurikoshiZeigakukojoKanoGaku", Strings.RSetFormat(.ZenkiKurikoshiZeigakukojoKanoGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku", Strings.RSetFormat(.ZenkiChoseimaeHojinZeigakuChokaKoseiGaku, "#,###,###,###,###", 19, True))
            report.Text("ZenkiTokiKurikoshiZeigakuKojoGaku", Strings.RSetFormat(.ZenkiTokiKurikoshiZeigakuKojoGaku, "#,###,###,###,###", 19, True))
            report.Text("HojinSpecialKojoGaku", Strings.RSetFormat(.HojinSpecialKojoGaku, "#,###,###,###,###", 19, True))

            ' For e-Tax output a fixed literal is written to the apply-year field; it is left
            ' unset otherwise.
            If Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If


        End With

        ' The typed datasets are disposed only after every field is written, and only when no
        ' exception was raised earlier in this method.
        HtsB06x24Data.Dispose()
        HtsB06x07Data.Dispose()
        HtsBasicInfoData.Dispose()

    End Sub


End Class
End Namespace

' Fills the CORHT10x08 report form from a data set that holds a header table M_HtsB10x08 and a
' detail table M_HtsB10x08Meisai. OutputEdit opens the form. For single printing it first scans
' the detail rows with IsShukushoLayer to choose the layer set, then sets positions, lets
' EditDataSet write the period, client, header amounts and per-row values, and closes the form.
' Every value goes through ReportText, which writes it both to a field and to the same name with
' "-S" appended. If any step throws, the form is closed when still open and the exception is
' passed on.
Option Strict On

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    <ClassVersion("10.1.0")> Public Class HtsB10x08Edit
        Inherits EditBase


        ''' <summary>
        ''' Only the Single branch writes data; the Batch and Prev branches run no statements after
        ''' the form has been opened.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim layerName As String = Nothing
            Dim formOpen As Boolean = False

            ' Date.MaxValue in tekiyoJigyoNendo means no start date. EditDataSet prints the
            ' era-formatted start date only for other values, so on this path that block is
            ' skipped.
            Try
                'テンプレート上書きの場合、ここで各種出力条件
                Dim tekiyoJigyoNendo As Date = Date.MaxValue

                'フォームを開く（データを白紙状態にする）
                '（第２引数にtrueを指定すると一覧出力時に全頁プレビュー）
                report.FormOpen("CORHT10x08", False)
                ' Set right after FormOpen succeeds, so a failure in layer, position or data
                ' setting still reaches FormClose in the Catch block.
                formOpen = True

                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Batch
                    Case PrintSyurui.Single
                        If IsNothing(layerName) Then
                            ' Layers B,C are chosen when any detail amount falls outside the range
                            ' IsShukushoLayer tests; layers A,C are used otherwise.
                            If IsShukushoLayer(info.Data) Then
                                layerName = "B,C"
                            Else
                                layerName = "A,C"
                            End If
                        End If
                        'レイヤーを設定する
                        report.LayerSet(layerName)
                        'ポジションを設定する
                        PositionSetting(report, info)
                        'データを設定する
                        EditDataSet(report, info, tekiyoJigyoNendo)
                        'フォームを閉じる（画面にプレビューを表示）
                        report.FormClose()
                        ' Cleared once the form is closed, so an exception raised after this point
                        ' does not close it a second time.
                        formOpen = False
                    Case PrintSyurui.Prev
                        'テンプレート作成用印刷
                End Select

            Catch ex As Exception
                ' Closes only a form this method opened and has not yet closed, then rethrows so
                ' the caller still sees the failure.
                If formOpen Then
                    report.FormClose()
                End If
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Copies the detail table into a typed HtsB10x08MeisaiData and returns True at the first
        ''' row whose TokuteiKikinFutanGaku or TokuteiKikinSonkinGaku is above 9,999,999,999 or
        ''' below -999,999,999. An empty table gives False. For example, 12,000,000,000 in either
        ''' column returns True, so OutputEdit picks B,C; -500,000,000 is in range.
        ''' </summary>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            Dim reportData As New HtsB10x08MeisaiData
            reportData.Merge(ds.Tables("M_HtsB10x08Meisai"))
            For index As Integer = 0 To reportData.M_HtsB10x08Meisai.Count - 1
                If 9999999999D < reportData.M_HtsB10x08Meisai(index).TokuteiKikinFutanGaku OrElse _
                    reportData.M_HtsB10x08Meisai(index).TokuteiKikinFutanGaku < -999999999 Then
                    Return True
                End If
                ' Same bounds as the check above, applied to the second amount column of the same
                ' row.
                If 9999999999D < reportData.M_HtsB10x08Meisai(index).TokuteiKikinSonkinGaku OrElse _
                    reportData.M_HtsB10x08Meisai(index).TokuteiKikinSonkinGaku < -999999999 Then
                    Return True
                End If
            Next
            Return False
        End Function



        ''' <summary>
        ''' FormID"CORHT10x08"の"Detail1"セクションに値を設定します
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal tekiyoJigyoNendo As Date)

            ' Typed copies of the two input tables: the header row supplies the summary amounts,
            ' and each detail row fills one numbered set of fields.
            Dim reportData As New HtsB10x08Data
            Dim meisaiData As New HtsB10x08MeisaiData
            reportData.Merge(info.Data.Tables("M_HtsB10x08"))
            meisaiData.Merge(info.Data.Tables("M_HtsB10x08Meisai"))

            Dim itemNo As String
            '起算日
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            '至年月
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            '事業者名
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '適用事業年度開始日
            If tekiyoJigyoNendo <> Date.MaxValue Then

                Dim di As JapaneseEra = (New DateUtil).ToJapaneseEra(tekiyoJigyoNendo)
                Dim nen As String
                ' Era year 1 is written as 元 instead of a numeral. Other years, and the month and
                ' day, go through CnvToKansuji and are joined with "・" after the era abbreviation.
                If di.Year = 1 Then
                    nen = "元"
                Else
                    nen = HtsReportCommon.CnvToKansuji(di.Year)
                End If

                ReportText(report, "TekiyoJigyoNendo", di.Abbreviation & nen & "・" & HtsReportCommon.CnvToKansuji(di.Month) & "・" & HtsReportCommon.CnvToKansuji(di.Day))
            End If

            ' Only the first header row is read, so the header table needs at least one row. Most
            ' amounts use their N-prefixed property with NRSetFormat, a "###,###,###,###" pattern
            ' and a width of 17.
            With reportData.M_HtsB10x08(0)

                ' 散在情報等提供制度に係る社会保険診療報酬支払基金　Ｂ１０の９の
                ' 総支払額　合計額　欄に　｛９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "ShahoShinryoGaku", HtsReportCommon.NRSetFormat(.NShahoShinryoGaku, "###,###,###,###", 17, True))
                ' 散在情報等提供制度に係る社会保険診療報酬支払基金　Ｂ１０の９の
                ' うち社会保険診療報酬額　欄に　｛９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "ShahoShinryoShahoGaku", HtsReportCommon.NRSetFormat(.NShahoShinryoShahoGaku, "###,###,###,###", 17, True))
                ' 規定額　欄に　｛９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "ShahoSonkinLimitGaku", HtsReportCommon.NRSetFormat(.NShahoSonkinLimitGaku, "###,###,###,###", 17, True))
                ' 寄附金その他総所得金額及び特別控除額に算入されないもの　欄に　｛９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "ShahoSonkinKeihiGaku", HtsReportCommon.NRSetFormat(.NShahoSonkinKeihiGaku, "###,###,###,###", 17, True))
                ' 都市再生特別控除額の前年分からの繰越額　欄に　｛９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "ShahoSonkinShahoKeihiGaku", HtsReportCommon.NRSetFormat(.NShahoSonkinShahoKeihiGaku, "###,###,###,###", 17, True))

                ' 散在情報等提供制度に係る社会保険診療報酬支払基金　Ｂ１０の９の６の計
                ' 欄に　｛９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                If .ShahoSonkinLimitGaku > 0 Then
                    ' When ShahoSonkinLimitGaku is positive, the plain ShahoSonkinGaku is
                    ' formatted with a pattern ending in 0, so a zero total still prints "0".
                    ' Otherwise the N-prefixed value is formatted like the other amounts.
                    ReportText(report, "ShahoSonkinGaku", Strings.RSetFormat(.ShahoSonkinGaku, "###,###,###,##0", 17, True))
                Else
                    ReportText(report, "ShahoSonkinGaku", HtsReportCommon.NRSetFormat(.NShahoSonkinGaku, "###,###,###,###", 17, True))
                End If


                ' イからハまでの寄附金をその対象法人に支出したことを証する書類を保存している場合に該当する場合のみ記載
                ' 寄附金支出額のうち2,500万円以下の金額　欄に　｛９，９９９，９９９，９９９，９９９、｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinShunyu2500Gaku", HtsReportCommon.NRSetFormat(.NSonkinShunyu2500Gaku, "###,###,###,###", 17, True))
                ' イのうち2,500万円を超える部分の額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinShunyu2500OverGaku", HtsReportCommon.NRSetFormat(.NSonkinShunyu2500OverGaku, "###,###,###,###", 17, True))
                ' ロのうち2,500万円を超える部分の額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinShunyu3000OverGaku", HtsReportCommon.NRSetFormat(.NSonkinShunyu3000OverGaku, "###,###,###,###", 17, True))
                ' ハのうち2,500万円を超える部分の額　欄に　｛９，９９９，９９９，９６９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinShunyu4000OverGaku", HtsReportCommon.NRSetFormat(.NSonkinShunyu4000OverGaku, "###,###,###,###", 17, True))
                ' 支出した金額の合計額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinShunyuTotalGaku", HtsReportCommon.NRSetFormat(.NSonkinShunyuTotalGaku, "###,###,###,###", 17, True))

                ' 総額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinKeihi2500Gaku", HtsReportCommon.NRSetFormat(.NSonkinKeihi2500Gaku, "###,###,###,###", 17, True))
                ' 総額のうち2,500万を超える金額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinKeihi2500OverGaku", HtsReportCommon.NRSetFormat(.NSonkinKeihi2500OverGaku, "###,###,###,###", 17, True))
                ' 寄附した金額の合計額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinKeihi3000OverGaku", HtsReportCommon.NRSetFormat(.NSonkinKeihi3000OverGaku, "###,###,###,###", 17, True))
                ' 総額のうち2,500万を超える金額　欄に　｛９，９９９，９９９，９９９，９９９、｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinKeihi4000OverGaku", HtsReportCommon.NRSetFormat(.NSonkinKeihi4000OverGaku, "###,###,###,###", 17, True))
                ' 総額のうち2,500万を超える金額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "SonkinKeihiTotalGaku", HtsReportCommon.NRSetFormat(.NSonkinKeihiTotalGaku, "###,###,###,###", 17, True))

                ' 寄附金額のうち特定田園地域等の振興に関連する特別寄附金額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "NogyoJotoGenkaGaku", HtsReportCommon.NRSetFormat(.NNogyoJotoGenkaGaku, "###,###,###,###", 17, True))
                ' 寄附金額のうち地方創生応援税額控除対象寄附額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "NogyoJotoKeihiGaku", HtsReportCommon.NRSetFormat(.NNogyoJotoKeihiGaku, "###,###,###,###", 17, True))
                ' 寄附者が支出した寄附金の額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "NogyoJotoGenkaTotalGaku", HtsReportCommon.NRSetFormat(.NNogyoJotoGenkaTotalGaku, "###,###,###,###", 17, True))

                ' 寄附金額のうち指定寄附金額　欄に　｛９，９９９，９９９，９９９，９９９、｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "NogyoKojoShuekiGaku", HtsReportCommon.NRSetFormat(.NNogyoKojoShuekiGaku, "###,###,###,###", 17, True))
                ' 寄附者が支出した寄附金の額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                ReportText(report, "NogyoKojoGenkaGaku", HtsReportCommon.NRSetFormat(.NNogyoKojoGenkaGaku, "###,###,###,###", 17, True))
                ' 寄附者が支出した寄附金の額　欄に　｛９，９９９，９９９，９９９，９９９｝を超える額を記載する場合は、
                ' その額に代えて「******** 」と記載する。
                If .NogyoKojoShuekiGaku > 0 Then
                    ' Same rule as ShahoSonkinGaku above: a positive NogyoKojoShuekiGaku switches
                    ' to the plain value with the "##0" ending, so a zero deduction prints "0".
                    ReportText(report, "NogyoTokuKojoGaku", Strings.RSetFormat(.NogyoTokuKojoGaku, "###,###,###,##0", 17, True))
                Else
                    ReportText(report, "NogyoTokuKojoGaku", HtsReportCommon.NRSetFormat(.NNogyoTokuKojoGaku, "###,###,###,###", 17, True))
                End If


            End With

            For index As Integer = 0 To meisaiData.M_HtsB10x08Meisai.Count - 1
                ' Each detail row gets a two-digit suffix from its position. Index 0 gives "(01)",
                ' so its name goes to TokuteiKikinHojinName(01); index 11 gives "(12)".
                itemNo = String.Format("({0:00})", index + 1)
                With meisaiData.M_HtsB10x08Meisai(index)
                    ReportText(report, String.Format("TokuteiKikinHojinName{0}", itemNo), .TokuteiKikinHojinName)
                    ReportText(report, String.Format("TokuteiKikinName{0}", itemNo), .TokuteiKikinName)
                    ' The notice date is formatted with CreateDateString and the same two False
                    ' flags as the period dates at the top.
                    ReportText(report, String.Format("TokuteiKikinKokujiDate{0}", itemNo), HtsReportCommon.CreateDateString(.NTokuteiKikinKokujiDate, False, False))
                    ReportText(report, String.Format("TokuteiKikinKokujiNumber{0}", itemNo), .TokuteiKikinKokujiNumber)

                    ' The two amounts that IsShukushoLayer checked are written here with the same
                    ' NRSetFormat pattern and width as the header amounts.
                    ReportText(report, String.Format("TokuteiKikinFutanGaku{0}", itemNo), HtsReportCommon.NRSetFormat(.NTokuteiKikinFutanGaku, "###,###,###,###", 17, True))
                    ReportText(report, String.Format("TokuteiKikinSonkinGaku{0}", itemNo), HtsReportCommon.NRSetFormat(.NTokuteiKikinSonkinGaku, "###,###,###,###", 17, True))
                End With
            Next


            If ReportCommonInfo.Instance.Etax Then
                ' Written with report.Text directly, so unlike the other values this fixed text
                ' reaches no "-S" twin field. It is written only when the Etax flag is set.
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If


        End Sub


        ''' <summary>
        ''' Every value in EditDataSet passes through here, so each value is written to two fields,
        ''' objname and objname with "-S" appended, whichever layers are active.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub
        ''' <summary>
        ''' Mirrors ReportText for visibility, applying the same flag to the field and to its "-S"
        ''' counterpart.
        ''' </summary>
        Private Sub ReportVisible(ByVal report As EngineBase, ByVal objname As String, ByVal isVisible As Boolean)
            report.Visible(objname, isVisible)
            report.Visible(objname & "-S", isVisible)
        End Sub
    End Class
End Namespace

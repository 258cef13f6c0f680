' Prints the medical corporation income calculation form once for each selected row of
' M_HtsIryoHojinKeisansho: index 0, index 1 or both. OutputEdit reads flags from the basic info
' and C06x05 tables to pick a loop range from doEndKyoshuKbn up to doStartKyoshuKbn. For each
' index in that range it may open the form, then sets the fixed items, calls EditDataSet and
' closes the form. EditDataSet takes the row at that same index and writes the usage label, the
' fiscal period dates, the client name, and the amount and free-text items onto the form.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
Public Class HtsIryoHojinShotokuEdit
    Inherits EditBase


#Region "編集処理"
    Public Sub New()
    End Sub

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Dim Ds As New HtsBasicInfoData
        Ds.Merge(info.Data.Tables("M_HtsBasicInfo"))

        Dim DsDater As New HtsC06x05Data
        DsDater.Merge(info.Data.Tables("M_HtsC06x05"))

        Dim BlIsErr As Boolean

        ' The pair starts as 1 and 0, a range of 0 to 1 that prints both rows; the branches below
        ' narrow or restore it.
        Dim doStartKyoshuKbn As Integer = 1
        Dim doEndKyoshuKbn As Integer = 0
        '医療保険適用機関表出力区分で処理を分ける
        If Ds.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            doStartKyoshuKbn = 0
            doEndKyoshuKbn = 0
        ElseIf Ds.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
            doStartKyoshuKbn = 1
            doEndKyoshuKbn = 1
        ElseIf DsDater.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn = True _
            OrElse DsDater.M_HtsC06x05(1).IryoHojinShotokuKeisanSakuseiKbn = True Then
            If DsDater.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn = False Then
                doEndKyoshuKbn = 1
            End If
            If DsDater.M_HtsC06x05(1).IryoHojinShotokuKeisanSakuseiKbn = False Then
                doStartKyoshuKbn = 0
            End If
        Else
            'スタート／エンドの設定を初期値に戻す
            doStartKyoshuKbn = 1
            ' Together with the line above this gives a range of 0 to 1, so both indexes print
            ' when neither C06x05 row has the flag set.
            doEndKyoshuKbn = 0

        End If


        BlIsErr = False
        Dim doKyoshuKbn As Integer = 0
        ' Counts upward from the end value to the start value; end 0 and start 1 print index 0 and
        ' then index 1, each as its own form.
        For doKyoshuKbn = doEndKyoshuKbn To doStartKyoshuKbn
            Try
                ' For ReportKyoshu nothing is opened here; only ReportFrom opens the
                ' HtsIryoHojinShotoku form and sets layers A then B.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case Framework.Report.Engine.PrintSyurui.ReportKyoshu
                    Case Framework.Report.Engine.PrintSyurui.ReportFrom
                        Report.FormOpen("HtsIryoHojinShotoku", False)
                        ' レイヤーセットに、Ａを指定した後にＢを上書きする。
                        Report.LayerSet("A,B")
                End Select
                ' Set only after the open step. A failure in FormOpen or LayerSet is rethrown
                ' without FormClose, while a failure in PositionSetting or EditDataSet closes the
                ' form first.
                BlIsErr = True                      '例外が発生したら、クローズ処理を行うようにフラグを立てる


                'ページ固定項目設定
                PositionSetting(Report, info)
                ' The loop counter doubles as the row index into M_HtsIryoHojinKeisansho.
                EditDataSet(Report, info, doKyoshuKbn)
                Report.FormClose()
                BlIsErr = False                     '正常通過の場合は、例外が発生したときのために立てたフラグを折る

            Catch ex As Exception
                If BlIsErr Then

                    Report.FormClose()
                    Throw ex
                Else
                    Throw ex

                End If
            End Try

        Next doKyoshuKbn

    End Sub
#End Region

#Region "データセット処理"
    ''' <summary>
    ''' Fills one form from the M_HtsIryoHojinKeisansho row whose index is gyouBan. The table is
    ''' merged into a new typed dataset on each call, so it must hold a row at every index
    ''' OutputEdit loops over.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)

        Dim Ds As New HtsIryoHojinKeisanshoData
        Ds.Merge(info.Data.Tables("M_HtsIryoHojinKeisansho"))

        Dim M_HtsIryoHojinKeisansho As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow = Ds.M_HtsIryoHojinKeisansho(gyouBan)

        With M_HtsIryoHojinKeisansho

            ' Sets the usage label for office, combined office and submission copies; any other
            ' ReportSyurui leaves WR-YOUTO unwritten.
            Select Case info.ReportSyurui
                Case ReportSyurui.ReportOffice
                    report.Text("WR-YOUTO", "控用")
                Case ReportSyurui.ReportOfficeTogether
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.ReportSubmission
                    report.Text("WR-YOUTO", "提出用")
            End Select

            ' Each period date is split into three fields by format: "ggy" for era and year, "m"
            ' for month, "d" for day. All of them come from the current client, not from the row.
            report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            '帳票タイトル部
            report.Text("KomonsakiName", UserContext.Komonsaki.Name)

            '全額項目 
            report.Text("SoShotokuKingaku", HtsReportCommon.NRSetFormat(.SoShotokuKingaku, "#,###,###,###,###", 19, True))
            ' Like the line above and the amounts below, this uses the same NRSetFormat call: a
            ' comma-grouped pattern of thirteen digit places, a width of 19 and True as the last
            ' argument. A change to width or pattern has to be repeated on each of these lines.
            report.Text("IryohokengyoShokuKingaku", HtsReportCommon.NRSetFormat(.IryohokengyoShokuKingaku, "#,###,###,###,###", 19, True))
            report.Text("SonotaShotokuKingaku", HtsReportCommon.NRSetFormat(.SonotaShotokuKingaku, "#,###,###,###,###", 19, True))
            report.Text("TochiJoto", HtsReportCommon.NRSetFormat(.TochiJoto, "#,###,###,###,###", 19, True))
            report.Text("ShakaihokenIryoShunyu", HtsReportCommon.NRSetFormat(.ShakaihokenIryoShunyu, "#,###,###,###,###", 19, True))
            report.Text("IryohokengyoSoShunyu", HtsReportCommon.NRSetFormat(.IryohokengyoSoShunyu, "#,###,###,###,###", 19, True))
            report.Text("ShakaihokenShotokuKingaku", HtsReportCommon.NRSetFormat(.ShakaihokenShotokuKingaku, "#,###,###,###,###", 19, True))

            '医療関係所得金額
            report.Text("TokiShotokuKingaku", HtsReportCommon.NRSetFormat(.TokiShotokuKingaku, "#,###,###,###,###", 19, True))
            report.Text("KurikoshikessonTokiKojogaku", HtsReportCommon.NRSetFormat(.KurikoshikessonTokiKojogaku, "#,###,###,###,###", 19, True))
            report.Text("KazeihyojunShotokukingaku", HtsReportCommon.NRSetFormat(.KazeihyojunShotokukingaku, "#,###,###,###,###", 19, True))

            ' One field per social insurance source, followed by a free-text item name with its
            ' amount and the total ShakaiHokenKei. The total is printed from the row as stored,
            ' not summed here.
            report.Text("ShakaiHokenKenkoHoken", HtsReportCommon.NRSetFormat(.ShakaiHokenKenkoHoken, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenKokuminKenkoHoken", HtsReportCommon.NRSetFormat(.ShakaiHokenKokuminKenkoHoken, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenKoreishaIryoKakuho", HtsReportCommon.NRSetFormat(.ShakaiHokenKoreishaIryoKakuho, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenSeninHoken", HtsReportCommon.NRSetFormat(.ShakaiHokenSeninHoken, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenKokkaKomuinKyosaiKumiai", HtsReportCommon.NRSetFormat(.ShakaiHokenKokkaKomuinKyosaiKumiai, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenBoeishoShokuinKyuyo", HtsReportCommon.NRSetFormat(.ShakaiHokenBoeishoShokuinKyuyo, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenChihoKomuinKyosaiKumiai", HtsReportCommon.NRSetFormat(.ShakaiHokenChihoKomuinKyosaiKumiai, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenShigakuKyoshokuinKyosai", HtsReportCommon.NRSetFormat(.ShakaiHokenShigakuKyoshokuinKyosai, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenSenshobyoshaTokubetsu", HtsReportCommon.NRSetFormat(.ShakaiHokenSenshobyoshaTokubetsu, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenBoshiHogo", HtsReportCommon.NRSetFormat(.ShakaiHokenBoshiHogo, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenJidoFukushi", HtsReportCommon.NRSetFormat(.ShakaiHokenJidoFukushi, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenGenbakuHibakushaEngo", HtsReportCommon.NRSetFormat(.ShakaiHokenGenbakuHibakushaEngo, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenSeikatsuHogo", HtsReportCommon.NRSetFormat(.ShakaiHokenSeikatsuHogo, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenChugokuZanryuJiritsuShien", HtsReportCommon.NRSetFormat(.ShakaiHokenChugokuZanryuJiritsuShien, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenSeishinHoken", HtsReportCommon.NRSetFormat(.ShakaiHokenSeishinHoken, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenMayakuTorishimari", HtsReportCommon.NRSetFormat(.ShakaiHokenMayakuTorishimari, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenKansenYobo", HtsReportCommon.NRSetFormat(.ShakaiHokenKansenYobo, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenShinshinSoshitsu", HtsReportCommon.NRSetFormat(.ShakaiHokenShinshinSoshitsu, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenKaigoHoken", HtsReportCommon.NRSetFormat(.ShakaiHokenKaigoHoken, "#,###,###,###,###", 19, True))
            report.Text("ShakaiHokenShogaishaNichijoseikatsu", HtsReportCommon.NRSetFormat(.ShakaiHokenShogaishaNichijoseikatsu, "#,###,###,###,###", 19, True))     'v11.21.41.1
            report.Text("ShakaiHokenNanbyoKanja", HtsReportCommon.NRSetFormat(.ShakaiHokenNanbyoKanja, "#,###,###,###,###", 19, True))     'v11.21.41.1

            ' Item names are written as they are, with no NRSetFormat and no length cut, unlike
            ' the amounts.
            report.Text("ShakaiHokenKomokumei", .ShakaiHokenKomokumei)
            report.Text("ShakaiHokenKingaku", HtsReportCommon.NRSetFormat(.ShakaiHokenKingaku, "#,###,###,###,###", 19, True))
            'v11.21.41.1
            report.Text("ShakaiHokenKei", HtsReportCommon.NRSetFormat(.ShakaiHokenKei, "#,###,###,###,###", 19, True))
            ' Other medical income items, two free-text name and amount pairs and the total
            ' SonotaKei, again printed as stored in the row.
            report.Text("SonotaRodoshaSaigaiHoshoHoken", HtsReportCommon.NRSetFormat(.SonotaRodoshaSaigaiHoshoHoken, "#,###,###,###,###", 19, True))
            report.Text("SonotaKaigoHoken", HtsReportCommon.NRSetFormat(.SonotaKaigoHoken, "#,###,###,###,###", 19, True))
            report.Text("SonotaJihiShinryo", HtsReportCommon.NRSetFormat(.SonotaJihiShinryo, "#,###,###,###,###", 19, True))
            report.Text("SonotaNyuinryoSagaku", HtsReportCommon.NRSetFormat(.SonotaNyuinryoSagaku, "#,###,###,###,###", 19, True))
            report.Text("SonotaKenkoShindanJutakuIryo", HtsReportCommon.NRSetFormat(.SonotaKenkoShindanJutakuIryo, "#,###,###,###,###", 19, True))
            report.Text("SonotaSonotaIryo", HtsReportCommon.NRSetFormat(.SonotaSonotaIryo, "#,###,###,###,###", 19, True))
            report.Text("SonotaJimuToriatsukaiTesuryo", HtsReportCommon.NRSetFormat(.SonotaJimuToriatsukaiTesuryo, "#,###,###,###,###", 19, True))
            report.Text("SonotaKanjaShokujidai", HtsReportCommon.NRSetFormat(.SonotaKanjaShokujidai, "#,###,###,###,###", 19, True))
            report.Text("SonotaKenkoShindanShomei", HtsReportCommon.NRSetFormat(.SonotaKenkoShindanShomei, "#,###,###,###,###", 19, True))
            report.Text("SonotaJutakuGiko", HtsReportCommon.NRSetFormat(.SonotaJutakuGiko, "#,###,###,###,###", 19, True))
            report.Text("SonotaShokutaku", HtsReportCommon.NRSetFormat(.SonotaShokutaku, "#,###,###,###,###", 19, True))
            report.Text("SonotaRishi", HtsReportCommon.NRSetFormat(.SonotaRishi, "#,###,###,###,###", 19, True))
            report.Text("SonotaDenwaShiyoryo", HtsReportCommon.NRSetFormat(.SonotaDenwaShiyoryo, "#,###,###,###,###", 19, True))
            report.Text("SonotaSeisanhinHanbai", HtsReportCommon.NRSetFormat(.SonotaSeisanhinHanbai, "#,###,###,###,###", 19, True))
            report.Text("SonotaKomokumei1", .SonotaKomokumei1)
            report.Text("SonotaKingaku1", HtsReportCommon.NRSetFormat(.SonotaKingaku1, "#,###,###,###,###", 19, True))
            report.Text("SonotaKomokumei2", .SonotaKomokumei2)
            report.Text("SonotaKingaku2", HtsReportCommon.NRSetFormat(.SonotaKingaku2, "#,###,###,###,###", 19, True))
            report.Text("SonotaFuzuiShunyu", HtsReportCommon.NRSetFormat(.SonotaFuzuiShunyu, "#,###,###,###,###", 19, True))
            report.Text("SonotaKei", HtsReportCommon.NRSetFormat(.SonotaKei, "#,###,###,###,###", 19, True))

            ' Other business income items, with one free-text pair and the total SonotaZigyoKei.
            report.Text("SonotaZigyoShohinHanbai", HtsReportCommon.NRSetFormat(.SonotaZigyoShohinHanbai, "#,###,###,###,###", 19, True))
            report.Text("SonotaZigyoBuppinShisanKashitsuke", HtsReportCommon.NRSetFormat(.SonotaZigyoBuppinShisanKashitsuke, "#,###,###,###,###", 19, True))
            report.Text("SonotaZigyoKomokumei", .SonotaZigyoKomokumei)
            report.Text("SonotaZigyoKingaku", HtsReportCommon.NRSetFormat(.SonotaZigyoKingaku, "#,###,###,###,###", 19, True))
            report.Text("SonotaZigyoKei", HtsReportCommon.NRSetFormat(.SonotaZigyoKei, "#,###,###,###,###", 19, True))

            ' The overall income amount, taken from the row like the other totals rather than
            ' computed here.
            report.Text("SoshunyuKingaku", HtsReportCommon.NRSetFormat(.SoshunyuKingaku, "#,###,###,###,###", 19, True))

        End With

    End Sub
#End Region

End Class
End Namespace

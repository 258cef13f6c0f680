' Renders one report form by opening a layout chosen from the client's fiscal-year start date. In
' print mode only, it then selects layers, adjusts positions, writes every field through
' EditDataSet and closes the form. EditDataSet reads four typed datasets merged from the tables in
' info.Data, an optional customization holder taken from info.Customize, and print-item settings
' fetched for "HtsKampuSeikyu". For most identity fields, a Kbn flag on the M_HtsB010Common row
' picks between the client master row and an override value stored on that row. Dates are split
' into era, year, month and day text, with paired H/R circle marks showing which era applies, and
' the refund-destination section toggles circles from the stored bank and branch codes.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' OutputEdit is the entry point. EditDataSet writes to whichever form OutputEdit has opened,
    ''' so calling it on its own needs a form already opened on the same engine.
    ''' </summary>
    <ClassVersion("11.4.0")>
    Public Class HtsKampuSeikyuEdit
        Inherits EditBase

        ''' <summary>
        ''' The class declares no fields of its own. Every value EditDataSet needs is read on each
        ''' call from info, UserContext and the engine.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Opens the form, and in the Print case fills and closes it. The Try block makes sure a
        ''' failure while filling still closes a form that this method opened.
        ''' </summary>
        Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)
            ' Tracks whether the form is open and not yet closed. It becomes True right after
            ' FormOpen returns and False after the normal FormClose, so the Catch block closes the
            ' form at most once.
            Dim isOpen As Boolean = False

            Try
                ' フォームのオープン
                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2022/03/31") Then
                    ' A fiscal year starting on or before the cutoff uses the _2 layout, and a
                    ' later start uses _3. The comparison is inclusive, so a start exactly on the
                    ' cutoff still gets _2.
                    report.FormOpen("CorHtsKampuSeikyu_2", False)
                Else
                    report.FormOpen("CorHtsKampuSeikyu_3", False)
                End If

                ' Set only after FormOpen returns. If FormOpen itself throws, the Catch block
                ' skips FormClose because no form was opened.
                isOpen = True

                ' Only the Print case writes data. Serihan and ImageHozon match a case but run no
                ' statements after the open.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Serihan
                        ' 生成データについては別処理では
                    Case PrintSyurui.ImageHozon
                    ' The order matters: layers are chosen before positions are adjusted, and
                    ' positions before text is written. FormClose comes last so every Text and
                    ' Visible call lands on the open form.
                    Case PrintSyurui.Print

                        ' レイヤ指定（全レイヤを出力する場合は不要）
                        report.LayerSet("A,B,C")

                        ' 位置調整
                        Me.PositionSetting(report, info)

                        ' データの編集
                        Me.EditDataSet(report, info)

                        ' フォームのクローズ
                        report.FormClose()

                        ' Cleared after a successful close, so the Catch block would not close the
                        ' form a second time.
                        isOpen = False
                End Select

            Catch ex As Exception
                ' Closes the form only when it was opened and not already closed, then rethrows so
                ' the caller still sees the failure.
                If isOpen Then
                    report.FormClose()
                End If
                Throw ex
            End Try

        End Sub

        ''' <summary>
        ''' Writes every field of the open form from info, the customization holder and UserContext.
        ''' Each merged table must hold at least one row, because every read goes to Item(0) and no
        ''' row count is checked. Values flow from the merged rows, through the Kbn choices, into
        ''' report.Text and report.Visible calls keyed by the field names on the layout.
        ''' </summary>
        Public Sub EditDataSet(report As EngineBase, info As OutputInfoItem)
            Dim km As New CmmKomonsakiInfoData()
            Dim b As New HtsB010CommonData()
            Dim kam As New HtsKampuSeikyushoData()
            Dim h As New CmmJimushoInfoData
            ' Starts as a fresh, empty holder and is replaced only when info.Customize is set.
            ' Without customization, the submission date, era and PrintKbn therefore come from a
            ' new instance's defaults.
            Dim hd As New HtsReportDataHolderData()

            Dim printService As New FwkPrintItemSettingLogicGW
            Dim itemNames As New ArrayList
            Dim printDataResult As PrintItemSettingResultData

            Dim isZeirishiNamePrint As Boolean = True
            Dim isJimushoNamePrint As Boolean = True

            '帳票要素取得用DataSetを取得
            km.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            ' Each Merge copies the same-named table from info.Data into the typed dataset's table
            ' of that name, which is where the later Item(0) reads find their rows.
            b.Merge(info.Data.Tables("M_HtsB010Common"))
            kam.Merge(info.Data.Tables("M_HtsKampuSeikyusho"))
            h.Merge(info.Data.Tables("M_CmmJimushoInfo"))
            '(1)	カスタマイズデータの取得
            If Not IsNothing(info.Customize) Then
                ' The cast throws InvalidCastException if Customize holds any type other than
                ' HtsReportDataHolderData.
                hd = CType(info.Customize, HtsReportDataHolderData)
            End If

            '印字要素設定クラス（FwkPrintItemSettingLogic）のインスタンスを取得する                
            itemNames.Add("HtsKampuSeikyu")
            ' The settings are fetched once here but consulted only near the end, and only when
            ' hd.PrintKbn is set.
            printDataResult = printService.GetPrintItemSetting(Me.UserContext, itemNames)

            '■■■PageOne■■■
            '制度用法人の帳票には整理番号を印字する。（固定で印字する）			
            report.Text("SeiriNumber", km.M_CmmKomonsakiInfo.Item(0).SeiriCode)

            '提出日 (なんきゅうシステム上は提出年月日は必須項目となっている)
            Dim teishutsuEra As String
            ' Falls back to the default submission era when the holder stores none, as with the
            ' empty holder created when there is no customization.
            teishutsuEra = If(Not String.IsNullOrEmpty(hd.TeishutsuEra), hd.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())
            report.Text("TeishutsuDateEra", teishutsuEra)
            ' Year 1 of an era prints as 元 instead of a digit. Other years go through NRSetFormat
            ' with the "##" picture and width 2.
            report.Text("TeishutsuDateYear", If(hd.TeishutsuYear = 1, "元", HtsReportCommon.NRSetFormat(hd.TeishutsuYear, "##", 2, False)))
            ' Month and day are converted to Decimal so RSetFormat can apply the same
            ' two-character "##" picture.
            report.Text("TeishutsuDateMonth", Global.Jalnorex.Pap05.Framework.Library.Strings.RSetFormat(CDec(hd.TeishutsuMonth), "##", 2))
            report.Text("TeishutsuDateDay", Global.Jalnorex.Pap05.Framework.Library.Strings.RSetFormat(CDec(hd.TeishutsuDay), "##", 2))


            '■■■PageTwo■■■

            '税務署名
            If Not b.M_HtsB010Common.Item(0).ZeimushoNameKbn Then
                ' When ZeimushoNameKbn is False, the name comes from the client master row; True
                ' switches to the override stored on the M_HtsB010Common row. The same rule (False
                ' means master, True means override) applies to every Kbn check that follows.
                report.Text("ZeimushoName", km.M_CmmKomonsakiInfo.Item(0).TeishutsusakiZeimushoName) '申請先税務署名
            Else
                report.Text("ZeimushoName", b.M_HtsB010Common.Item(0).ZeimushoName) '申請先税務署名
            End If

            '法人名（フリガナ）
            If Not b.M_HtsB010Common.Item(0).HojinFuriganaKbn Then
                report.Text("KomonsakiNameKana", km.M_CmmKomonsakiInfo.Item(0).KomonsakiNameFurigana) '顧問先名（フリガナ）
            Else
                report.Text("KomonsakiNameKana", b.M_HtsB010Common.Item(0).HojinFurigana) '顧問先名（フリガナ）
            End If

            '法人名
            If Not b.M_HtsB010Common.Item(0).HojinNameKbn Then
                report.Text("KomonsakiName", km.M_CmmKomonsakiInfo.Item(0).KomonsakiName) '(顧問先)法人名
            Else
                report.Text("KomonsakiName", b.M_HtsB010Common.Item(0).HojinName) '(顧問先)法人名
            End If


            '法人番号
            If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                ' The corporate number is written only when the fiscal year starts on or after the
                ' cutoff literal. Otherwise the field is left untouched.
                report.Text("HojinNumber", km.M_CmmKomonsakiInfo.Item(0).HojinNumber) '法人番号
            End If


            '納税地_郵便番号
            If (Not b.M_HtsB010Common.Item(0).NozeichiZipCodeKbn) Then
                report.Text("NozeichiZipCode", km.M_CmmKomonsakiInfo.Item(0).ZipCode) '納税地_郵便番号
            Else
                report.Text("NozeichiZipCode", b.M_HtsB010Common.Item(0).NozeichiZipCode) '納税地_郵便番号
            End If

            '納税地_住所(1行目,2行目)
            If (Not b.M_HtsB010Common.Item(0).NozeichiAddressKbn) Then
                ' Both address rows always come from the same source, so one printed address never
                ' mixes a master row with an override row.
                report.Text("NozeichiAddress1", km.M_CmmKomonsakiInfo.Item(0).Address1) '納税地_住所1
                report.Text("NozeichiAddress2", km.M_CmmKomonsakiInfo.Item(0).Address2) '納税地_住所2
            Else
                report.Text("NozeichiAddress1", b.M_HtsB010Common.Item(0).NozeichiAddress1) '納税地_住所1
                report.Text("NozeichiAddress2", b.M_HtsB010Common.Item(0).NozeichiAddress2) '納税地_住所2
            End If

            'TEL
            Dim tel As String
            Dim temp As String()
            Dim index As Integer

            ' TelKbn picks the source number, which is then split on hyphens. Only the first three
            ' pieces reach the form.
            If (Not b.M_HtsB010Common.Item(0).TelKbn) Then
                tel = km.M_CmmKomonsakiInfo.Item(0).Tel1
                temp = tel.Split("-"c)
            Else
                tel = b.M_HtsB010Common.Item(0).Tel
                temp = tel.Split("-"c)
            End If

            ' Declares four slots, indices 0 to 3, but only indices 0 to 2 are printed.
            Dim telParts(3) As String

            ' A four-piece split replaces the array outright, and any other length copies up to
            ' four pieces. For "111-222-333", temp has 3 entries, the loop copies indices 0 to 2,
            ' and slot 3 stays Nothing. For "111222", only slot 0 gets text and slots 1 and 2 pass
            ' Nothing to report.Text. A split of five or more pieces keeps only the first four.
            If temp.Length = telParts.Length Then

                telParts = temp
            Else
                For index = 0 To Math.Min(temp.Length, telParts.Length) - 1
                    telParts(index) = temp(index)
                Next
            End If

            ' The three fields receive slots 0 to 2. A fourth hyphen-separated piece, if present,
            ' is never printed.
            report.Text("NozeichiTel1", telParts(0))
            report.Text("NozeichiTel2", telParts(1))
            report.Text("NozeichiTel3", telParts(2))


            '代表者名（フリガナ）
            If (Not b.M_HtsB010Common.Item(0).DaihyoshaFuriganaKbn) Then
                report.Text("DaihyoshaNameKana", km.M_CmmKomonsakiInfo.Item(0).DaihyoshaNameFurigana) '顧問先代表者名（フリガナ）
            Else
                report.Text("DaihyoshaNameKana", b.M_HtsB010Common.Item(0).DaihyoshaFurigana) '代表者（フリガナ）
            End If

            '代表者名
            If (Not b.M_HtsB010Common.Item(0).DaihyoshaKbn) Then
                report.Text("DaihyoshaName", km.M_CmmKomonsakiInfo.Item(0).DaihyoshaName) '顧問先代表者名（漢字）
            Else
                report.Text("DaihyoshaName", b.M_HtsB010Common.Item(0).Daihyosha) '代表者
            End If

            '代表者_郵便番号
            If (Not b.M_HtsB010Common.Item(0).DaihyoshaZipCodeKbn) Then
                report.Text("DaihyoshaZipCode", km.M_CmmKomonsakiInfo.Item(0).DaihyoshaZipCode) '代表者_郵便番号
            Else
                report.Text("DaihyoshaZipCode", b.M_HtsB010Common.Item(0).DaihyoshaZipCode) '代表者_郵便番号
            End If

            '代表者_住所(1行目,2行目)
            If (Not b.M_HtsB010Common.Item(0).DaihyoshaAddress1Kbn) Then
                ' Like the tax-office address, both representative address rows are taken together
                ' from one source chosen by DaihyoshaAddress1Kbn.
                report.Text("DaihyoshaAddress1", km.M_CmmKomonsakiInfo.Item(0).DaihyoshaAddress1) '(顧問先代表者)住所1
                report.Text("DaihyoshaAddress2", km.M_CmmKomonsakiInfo.Item(0).DaihyoshaAddress2) '(顧問先代表者)住所2
            Else
                report.Text("DaihyoshaAddress1", b.M_HtsB010Common.Item(0).DaihyoshaAddress1) '代表者_住所1
                report.Text("DaihyoshaAddress2", b.M_HtsB010Common.Item(0).DaihyoshaAddress2) '代表者_住所2
            End If

            '業種または事業内容
            If (Not b.M_HtsB010Common.Item(0).JigyoShumokuNameKbn) Then

                report.Text("JigyoShumoku", km.M_CmmKomonsakiInfo.Item(0).JigyoShumoku) '業種又は事業内容
            Else
                report.Text("JigyoShumoku", b.M_HtsB010Common.Item(0).JigyoShumokuName) '業種又は事業内容
            End If

            '顧問先情報の事業年度From
            report.Text("KessonNendoFromGengo", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))


            ' The H circle is shown for a start date before the cutoff and the R circle otherwise,
            ' so exactly one of the pair is visible. The era text itself comes from
            ' CreateDateStringYmd with the "g" selector.
            If UserContext.Komonsaki.FromJigyoNendo < DateValue("2019/05/01") Then
                report.Visible("Circle-KessonNendoFromEra-H", True)
                report.Visible("Circle-KessonNendoFromEra-R", False)
            Else
                report.Visible("Circle-KessonNendoFromEra-H", False)
                report.Visible("Circle-KessonNendoFromEra-R", True)
            End If

            ' The "y", "m" and "d" selectors pull the year, month and day parts of the same date
            ' into separate fields.
            report.Text("KessonNendoFromYear", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("KessonNendoFromMonth", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("KessonNendoFromDay", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            '顧問先情報の事業年度To
            report.Text("KessonNendoToGengo", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))

            ' The end date is compared on its own. A period that crosses the cutoff therefore
            ' shows H on the From date and R on the To date.
            If UserContext.Komonsaki.ToJigyoNendo < DateValue("2019/05/01") Then
                report.Visible("Circle-KessonNendoToEra-H", True)
                report.Visible("Circle-KessonNendoToEra-R", False)
            Else
                report.Visible("Circle-KessonNendoToEra-H", False)
                report.Visible("Circle-KessonNendoToEra-R", True)
            End If

            report.Text("KessonNendoToYear", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("KessonNendoToMonth", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("KessonNendoToDay", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))


            '控除事業年度From年度
            Dim kampuNendoFromGengo As String
            ' When the refund-period start is null, the era text falls back to the default
            ' submission era instead of being left blank.
            kampuNendoFromGengo = If(Not kam.M_HtsKampuSeikyusho.Item(0).IsKampuJigyoNendoFromNull, HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoFrom, "g"), HtsReportCommon.GetDefaultTeishutsuEra())
            report.Text("KampuNendoFromGengo", kampuNendoFromGengo)

            ' Unlike the fiscal-period dates, a null here hides both circles. The form then shows
            ' no era mark, while the era text still shows the default era.
            If Not kam.M_HtsKampuSeikyusho.Item(0).IsKampuJigyoNendoFromNull Then
                If CDate(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoFrom) < DateValue("2019/05/01") Then
                    report.Visible("Circle-KampuNendoFromEra-H", True)
                    report.Visible("Circle-KampuNendoFromEra-R", False)
                Else
                    report.Visible("Circle-KampuNendoFromEra-H", False)
                    report.Visible("Circle-KampuNendoFromEra-R", True)
                End If
            Else
                report.Visible("Circle-KampuNendoFromEra-H", False)
                report.Visible("Circle-KampuNendoFromEra-R", False)
            End If

            ' Year, month and day are written even when IsKampuJigyoNendoFromNull is True. The
            ' printed text then depends on what CreateDateStringYmd returns for
            ' NKampuJigyoNendoFrom on that row.
            report.Text("KampuNendoFromYear", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoFrom, "y"))
            report.Text("KampuNendoFromMonth", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoFrom, "m"))
            report.Text("KampuNendoFromDay", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoFrom, "d"))

            '控除事業年度To年度
            Dim kampuNendoToGengo As String
            ' Same null handling as the start date: the default era as text, both circles hidden,
            ' and year, month and day still written.
            kampuNendoToGengo = If(Not kam.M_HtsKampuSeikyusho.Item(0).IsKampuJigyoNendoToNull, HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoTo, "g"), HtsReportCommon.GetDefaultTeishutsuEra())
            report.Text("KampuNendoToGengo", kampuNendoToGengo)

            If Not kam.M_HtsKampuSeikyusho.Item(0).IsKampuJigyoNendoToNull Then
                If CDate(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoTo) < DateValue("2019/05/01") Then
                    report.Visible("Circle-KampuNendoToEra-H", True)
                    report.Visible("Circle-KampuNendoToEra-R", False)
                Else
                    report.Visible("Circle-KampuNendoToEra-H", False)
                    report.Visible("Circle-KampuNendoToEra-R", True)
                End If
            Else
                report.Visible("Circle-KampuNendoToEra-H", False)
                report.Visible("Circle-KampuNendoToEra-R", False)
            End If

            report.Text("KampuNendoToYear", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoTo, "y"))
            report.Text("KampuNendoToMonth", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoTo, "m"))
            report.Text("KampuNendoToDay", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NKampuJigyoNendoTo, "d"))

            '(1) 欠損金額
            report.Text("KessonKingaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KessonKingaku, "#,###,###,###,###", 17, True))

            '(2) 繰越控除可能な欠損金額
            report.Text("KurimodoshiKessonKingaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KurimodoshiKessonKingaku, "#,###,###,###,###", 17, True))

            '(3) 所得金額
            report.Text("ShotokuKingaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).ShotokuKingaku, "#,###,###,###,###", 17, True))

            '(4) 既に繰越控除された欠損金額
            report.Text("KiKurimodoshiKingaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KiKurimodoshiKingaku, "#,###,###,###,###", 17, True))

            '(5) 差引所得金額
            report.Text("SashihikiShotokuKingaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).SashihikiShotokuKingaku, "#,###,###,###,###", 17, True))

            '(6) 確定申告書等に記載した法人税額
            report.Text("KakuteiHojinZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KakuteiHojinZeigaku, "#,###,###,###,###", 17, True))

            '(7) 仮決算をした場合に納付すべき法人税額を計算するうえで控除された所得税額等
            report.Text("KasoKeiriKojoZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KasoKeiriKojoZeigaku, "#,###,###,###,###", 17, True))

            '(8) 控除された所得税額(7に掲げる金額を除く。)及び外国税額
            report.Text("KojoZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KojoZeigaku, "#,###,###,###,###", 17, True))

            '(9) 中間申告における控除税額
            report.Text("ShitoHitokuZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).ShitoHitokuZeigaku, "#,###,###,###,###", 17, True))

            '(10) 土地譲渡等がある場合の特別控除額
            report.Text("TochiJotoZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).TochiJotoZeigaku, "#,###,###,###,###", 17, True))

            '(11) 土地譲渡等がある場合の特別控除額が(6)から(10)までの合計額を超える場合のその超える部分の金額に対する(6)から(9)までの合計額による控除前の法人税額計り
            report.Text("LeaseTorimodoshiZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).LeaseTorimodoshiZeigaku, "#,###,###,###,###", 17, True))

            '(12) 還付金等の額に対応する法人税額
            report.Text("HojinZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).HojinZeigaku, "#,###,###,###,###", 17, True))

            '(13) 既に還付の対象となった還付金等の額に対応する法人税額
            report.Text("KiKampuZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KiKampuZeigaku, "#,###,###,###,###", 17, True))

            '(14) 差引還付法人税額
            report.Text("SashihikiHojinZeigaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).SashihikiHojinZeigaku, "#,###,###,###,###", 17, True))

            '(15) 還付請求税額(12--13)
            report.Text("KampuKingaku", HtsReportCommon.NRSetFormat(kam.M_HtsKampuSeikyusho.Item(0).KampuKingaku, "#,###,###,###,###", 17, True))


            Dim limitDateGengo As String
            ' Falls back to the default era when LimitDate is null, matching the other nullable
            ' dates.
            limitDateGengo = If(Not kam.M_HtsKampuSeikyusho.Item(0).IsLimitDateNull, HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NLimitDate, "g"), HtsReportCommon.GetDefaultTeishutsuEra())

            '(2)期限内申告書の提出予定 (納税地の納税申告書の提出期限として定められている日)
            report.Text("LimitDateGengo", limitDateGengo)
            ' No era circle is toggled for this date, unlike the other dates on the form. Only the
            ' four text fields are written.
            report.Text("LimitDateYear", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NLimitDate, "y"))
            report.Text("LimitDateMonth", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NLimitDate, "m"))
            report.Text("LimitDateDay", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NLimitDate, "d"))

            Dim ShinkokushoDateGengo As String
            ' Same fallback as LimitDate: the default era text when ShinkokushoDate is null.
            ShinkokushoDateGengo = If(Not kam.M_HtsKampuSeikyusho.Item(0).IsShinkokushoDateNull, HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NShinkokushoDate, "g"), HtsReportCommon.GetDefaultTeishutsuEra())

            '(3)確定申告書の提出の有無及び提出している場合には、その提出の日 (①確定申告書の提出の有無, ②提出している場合の提出の日)
            ' 申告年月日
            report.Text("ShinkokushoDateGengo", ShinkokushoDateGengo)

            ' A null submission date hides both era circles. Otherwise the cutoff picks H or R
            ' exactly as for the fiscal-period dates.
            If Not kam.M_HtsKampuSeikyusho.Item(0).IsShinkokushoDateNull Then
                If CDate(kam.M_HtsKampuSeikyusho.Item(0).NShinkokushoDate) < DateValue("2019/05/01") Then
                    report.Visible("Circle-ShinkokushoDateEra-H", True)
                    report.Visible("Circle-ShinkokushoDateEra-R", False)
                Else
                    report.Visible("Circle-ShinkokushoDateEra-H", False)
                    report.Visible("Circle-ShinkokushoDateEra-R", True)
                End If
            Else
                report.Visible("Circle-ShinkokushoDateEra-H", False)
                report.Visible("Circle-ShinkokushoDateEra-R", False)
            End If

            report.Text("ShinkokushoDateYear", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NShinkokushoDate, "y"))
            report.Text("ShinkokushoDateMonth", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NShinkokushoDate, "m"))
            report.Text("ShinkokushoDateDay", HtsReportCommon.CreateDateStringYmd(kam.M_HtsKampuSeikyusho.Item(0).NShinkokushoDate, "d"))

            ' CircleKampusaki1 marks the bank route whenever any bank name is stored, regardless
            ' of the bank and branch codes that follow.
            If Not kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuBankName.Equals(String.Empty) Then
                report.Visible("CircleKampusaki1", True)
            Else
                report.Visible("CircleKampusaki1", False)
            End If

            report.Text("GinkoName", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuBankName)

            ' Each listed code shows exactly one of the five circles and hides the rest. Codes "4"
            ' and "5" map crosswise: "5" shows CircleBank4 and "4" shows CircleBank5. Any other
            ' code, including an empty one, hides all five.
            Select Case kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuBankKbn
                Case "1" '銀行
                    report.Visible("CircleBank1", True)
                    report.Visible("CircleBank2", False)
                    report.Visible("CircleBank3", False)
                    report.Visible("CircleBank4", False)
                    report.Visible("CircleBank5", False)
                Case "2" '信用金庫
                    report.Visible("CircleBank1", False)
                    report.Visible("CircleBank2", True)
                    report.Visible("CircleBank3", False)
                    report.Visible("CircleBank4", False)
                    report.Visible("CircleBank5", False)
                Case "3" '信用組合
                    report.Visible("CircleBank1", False)
                    report.Visible("CircleBank2", False)
                    report.Visible("CircleBank3", True)
                    report.Visible("CircleBank4", False)
                    report.Visible("CircleBank5", False)
                Case "5" '農協
                    report.Visible("CircleBank1", False)
                    report.Visible("CircleBank2", False)
                    report.Visible("CircleBank3", False)
                    report.Visible("CircleBank4", True)
                    report.Visible("CircleBank5", False)
                Case "4" '労働金庫
                    report.Visible("CircleBank1", False)
                    report.Visible("CircleBank2", False)
                    report.Visible("CircleBank3", False)
                    report.Visible("CircleBank4", False)
                    report.Visible("CircleBank5", True)
                Case Else
                    report.Visible("CircleBank1", False)
                    report.Visible("CircleBank2", False)
                    report.Visible("CircleBank3", False)
                    report.Visible("CircleBank4", False)
                    report.Visible("CircleBank5", False)
            End Select

            report.Text("ShitenName", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuShitenName)

            ' Codes "1" to "5" map in order to CircleHonshiten1 to CircleHonshiten5. Any other
            ' value hides all five.
            Select Case kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuShitenKbn
                Case "1" '本店
                    report.Visible("CircleHonshiten1", True)
                    report.Visible("CircleHonshiten2", False)
                    report.Visible("CircleHonshiten3", False)
                    report.Visible("CircleHonshiten4", False)
                    report.Visible("CircleHonshiten5", False)
                Case "2" '支店
                    report.Visible("CircleHonshiten1", False)
                    report.Visible("CircleHonshiten2", True)
                    report.Visible("CircleHonshiten3", False)
                    report.Visible("CircleHonshiten4", False)
                    report.Visible("CircleHonshiten5", False)
                Case "3" '支消
                    report.Visible("CircleHonshiten1", False)
                    report.Visible("CircleHonshiten2", False)
                    report.Visible("CircleHonshiten3", True)
                    report.Visible("CircleHonshiten4", False)
                    report.Visible("CircleHonshiten5", False)
                Case "4" '出張所
                    report.Visible("CircleHonshiten1", False)
                    report.Visible("CircleHonshiten2", False)
                    report.Visible("CircleHonshiten3", False)
                    report.Visible("CircleHonshiten4", True)
                    report.Visible("CircleHonshiten5", False)
                Case "5" '代理店
                    report.Visible("CircleHonshiten1", False)
                    report.Visible("CircleHonshiten2", False)
                    report.Visible("CircleHonshiten3", False)
                    report.Visible("CircleHonshiten4", False)
                    report.Visible("CircleHonshiten5", True)
                Case Else
                    report.Visible("CircleHonshiten1", False)
                    report.Visible("CircleHonshiten2", False)
                    report.Visible("CircleHonshiten3", False)
                    report.Visible("CircleHonshiten4", False)
                    report.Visible("CircleHonshiten5", False)
            End Select

            report.Text("YokinShurui", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYokinShurui)

            report.Text("KouzaNumber", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuKozaNumber)

            ' The postal-savings circle needs both the sign and the number to be non-empty. If
            ' either is missing the circle stays hidden, although the two text fields still print
            ' whatever is stored.
            If Not kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYuchoSign.Equals(String.Empty) AndAlso Not kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYuchoNumber.Equals(String.Empty) Then
                report.Visible("CircleKampusaki2", True)
            Else
                report.Visible("CircleKampusaki2", False)
            End If

            report.Text("ChokinKigo", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYuchoSign)

            report.Text("ChokinBango", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYuchoNumber)


            ' The third route circle depends only on whether a post-office name is stored.
            If Not kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYubinName.Equals(String.Empty) Then
                report.Visible("CircleKampusaki3", True)
            Else
                report.Visible("CircleKampusaki3", False)
            End If

            report.Text("YubinkyokuName", kam.M_HtsKampuSeikyusho.Item(0).KampuKinyuYubinName)

            ' Without PrintKbn, both flags keep their initial True, so the office and
            ' tax-accountant names print whenever they are present. With PrintKbn, total and
            ' detail print pass False as PrintUmu's third argument, and every other report kind
            ' passes True.
            If hd.PrintKbn Then
                '印字要素設定の帳票要素は設定されていた場合
                If info.ReportSyurui = ReportSyurui.TotalPrint OrElse info.ReportSyurui = ReportSyurui.MeisaiPrint Then
                    '印字要素設定から帳票要素に登録されている税理士名印字の有無を取得する
                    isZeirishiNamePrint = printDataResult.PrintUmu("HtsKampuSeikyuEdit", "KanyoZeirishi", False)
                    '印字要素設定から帳票要素に登録されている事務所名印字の有無を取得する
                    isJimushoNamePrint = printDataResult.PrintUmu("HtsKampuSeikyuEdit", "JimushoName", False)
                Else
                    '印字要素設定から帳票要素に登録されている税理士名印字の有無を取得する
                    isZeirishiNamePrint = printDataResult.PrintUmu("HtsKampuSeikyuEdit", "KanyoZeirishi", True)
                    '印字要素設定から帳票要素に登録されている事務所名印字の有無を取得する
                    isJimushoNamePrint = printDataResult.PrintUmu("HtsKampuSeikyuEdit", "JimushoName", True)
                End If
            End If

            '事務所名取得
            Dim JimushoName As String = ""
            ' When HtsJimushoNameKbn is False, the office name is looked up through
            ' FwkKomonsakiUtil for the current user context; otherwise the override on the
            ' M_HtsB010Common row is used.
            If Not b.M_HtsB010Common.Item(0).HtsJimushoNameKbn Then
                JimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
            Else
                JimushoName = b.M_HtsB010Common.Item(0).HtsJimushoName
            End If

            ' Printing is gated by the flag, but the name is always computed because the
            ' tax-accountant placement below depends on it.
            If isJimushoNamePrint Then
                report.Text("JimushoName", JimushoName)
            End If

            '税理士氏名
            '区分判定
            Dim zeirishiName As String = ""
            If Not b.M_HtsB010Common.Item(0).ZeirishiNameKbn Then
                zeirishiName = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
            Else
                zeirishiName = b.M_HtsB010Common.Item(0).ZeirishiName
            End If

            ' Placement depends on whether an office name exists, not on whether it printed. An
            ' empty JimushoName sends the name to ZeirishiName; any other value sends it to
            ' ZeirishiName2, even when isJimushoNamePrint is False and the office name was not
            ' printed.
            If isZeirishiNamePrint Then
                If JimushoName = "" Then
                    report.Text("ZeirishiName", zeirishiName)
                Else
                    report.Text("ZeirishiName2", zeirishiName)
                End If
            End If

            ' 2025対応 e-Taxの場合は「還付金等の振込みを希望するかどうか」レ点追加(クラウド確定申告)
            If kam.M_HtsKampuSeikyusho.Item(0).EtaxKampukinTuchiKbn Then
                ' True writes the check mark レ, and False writes a full-width space, so the field
                ' receives text either way.
                report.Text("EtaxKampukinTuchiKbn", "レ") '還付金等（地方法人税又は外国税額）の受取場所（振込を希望するかどうか）
            Else
                report.Text("EtaxKampukinTuchiKbn", "　")
            End If

            ' Disposes the three merged datasets after their last read. An exception earlier in
            ' the method skips these calls.
            km.Dispose()
            b.Dispose()
            kam.Dispose()
        End Sub
    End Class
End Namespace

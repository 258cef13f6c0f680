' Fills the fixed layout "CORHT101" from the tables carried in the output info. OutputEdit opens
' the form and selects its layers, then runs position setting, the header and the body in that
' order, and closes the form even when a step throws. The header takes the fiscal-year range and
' the company name from the shared tables and the user context. The body writes amounts and months
' when the matching return columns are non-null, and shows or hides groups of ruled lines chosen
' by rates, company class and filing class. All of these steps read only the first row of each
' table.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Stateless: every method gets the engine and the output info as arguments and disposes the
    ''' datasets it builds before it returns.
    ''' </summary>
    <ClassVersion("11.4.2")>
    Public Class HtsB01JiyoEdit
        Inherits EditBase

        ''' --------------------------------------------------------------------------
        ''' <summary>
        '''     帳票の編集を行う
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="info">帳票出力情報</param>
        ''' --------------------------------------------------------------------------
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' The Try/Finally makes sure FormClose runs whether or not an edit step throws, so a
            ' failed edit does not leave the form open on the engine.
            Try
                ' The form must be open before any Text or Visible call; every later step in this
                ' class writes into the form opened here.
                report.FormOpen("CORHT101", False)
                ' All three layers are selected before editing, so the header and body writes can
                ' reach objects on any of the listed layers.
                report.LayerSet("A,B,C")
                ' Position setting runs before any value is written; the header and body calls
                ' that follow assume it has already run.
                PositionSetting(report, info)
                EditHeader(report, info)
                EditBody(report, info)
            Finally
                'オープンしているフォームをクローズ
                report.FormClose()
            End Try
        End Sub

        ''' --------------------------------------------------------------------------
        ''' <summary>
        '''     ヘッダー部の編集
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="info">帳票出力情報</param>
        ''' --------------------------------------------------------------------------
        Private Sub EditHeader(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Both typed datasets are created before the Try, so the Finally can dispose them even
            ' if a Merge or a row lookup throws.
            Dim commonData As HtsB010CommonData
            Dim komonInfo As New CmmKomonsakiInfoData
            commonData = New HtsB010CommonData()

            Try

                ' Merge copies the rows of each named table into the typed dataset; the lookups
                ' below use row 0, so an empty table makes them throw, and the Finally still
                ' disposes both datasets.
                komonInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
                commonData.Merge(info.Data.Tables("M_HtsB010Common"))


                ' Both fiscal-year fields come from the user context, not from the output info,
                ' and both go through CreateDateString with the same two False flags.
                report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(CType(UserContext.Komonsaki.FromJigyoNendo, Object), False, False))
                report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(CType(UserContext.Komonsaki.ToJigyoNendo, Object), False, False))

                '顧問先名
                If commonData.M_HtsB010Common(0).HojinNameKbn Then
                    ' When HojinNameKbn is set, the name in the common table replaces the name
                    ' from the client info table.
                    report.Text("KomonsakiName", commonData.M_HtsB010Common(0).HojinName)
                Else
                    ' Fallback when HojinNameKbn is not set: the name is taken from the client
                    ' info table instead.
                    report.Text("KomonsakiName", komonInfo.M_CmmKomonsakiInfo(0).KomonsakiName)
                End If

                'e-Tax対応
                If ReportCommonInfo.Instance.Etax Then
                    ' Under e-Tax output this field gets a fixed literal, whatever the data rows
                    ' hold.
                    report.Text("DEN-TEKIYONENDO", "令七・四・一")
                End If


            Finally
                ' Each dataset is disposed and set to Nothing in the Finally, so the cleanup runs
                ' after a failed merge as well as after normal output.
                komonInfo.Dispose()
                komonInfo = Nothing
                commonData.Dispose()
                commonData = Nothing

            End Try
        End Sub

        ''' --------------------------------------------------------------------------
        ''' <summary>
        '''     内容部の編集
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="info">帳票出力情報</param>
        ''' --------------------------------------------------------------------------
        Private Sub EditBody(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Only the basic info table is merged into a typed dataset; the other three tables are
            ' read straight from info.Data as untyped rows.
            Dim basicInfo As New HtsBasicInfoData
            Try
                ' Row 0 of this merged table and row 0 of the three untyped tables are the only
                ' rows used, so each table must hold at least one row or the lookups below throw.
                basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

                '-------------------------------------------------
                ' 変数定義
                '-------------------------------------------------
                Dim basicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow = basicInfo.M_HtsBasicInfo(0)
                ' SetMoneyValue uses the same string as the report object name and as the column
                ' name of this row, so a field renamed on the form must be renamed in M_HtsB01
                ' too.
                Dim htsB01Row As DataRow = info.Data.Tables("M_HtsB01").Rows(0)
                Dim commonRow As DataRow = info.Data.Tables("M_HtsB010Common").Rows(0)
                ' This row supplies only Shihonkin, the capital amount checked in the class test
                ' below.
                Dim komonSakiRow As DataRow = info.Data.Tables("M_CmmKomonsakiInfo").Rows(0)

                ' 全額入力
                If Not IsDBNull(commonRow("HojinzeiShinkokusho")) Then
                    '【法人税】確定(課税)事業年度の月数
                    report.Text("WA-B000-000-TUKI-1", HtsReportCommon.NRSetFormat(basicInfoRow.NJigyoNendoTsukiRoundUp, "##", basicInfoRow.JigyoNendoTsukiRoundUp.ToString.Length, False))
                    ' Passing True selects the mask that prints a zero amount as "0"; amounts
                    ' called without the flag use the mask whose last placeholder is #, which
                    ' leaves zero blank.
                    SetMoneyValue(report, "ChushoUnderGaku", htsB01Row, True)
                    '【法人税】課税留保金に対する税額(基準所得金額)の月数
                    report.Text("WA-B000-000-TUKI-2", HtsReportCommon.NRSetFormat(basicInfoRow.NJigyoNendoTsukiRoundUp, "##", basicInfoRow.JigyoNendoTsukiRoundUp.ToString.Length, False))
                    SetMoneyValue(report, "TokureiOverBillion", htsB01Row, True)
                    SetMoneyValue(report, "OtherShotokuGaku", htsB01Row, True)
                    ' These three amounts take the default mask, so zero is not forced to print,
                    ' unlike the two amounts written just above.
                    SetMoneyValue(report, "ChushoUnderPercentGaku", htsB01Row)  '２項様式と下位で桁を揃えるため
                    SetMoneyValue(report, "TokureiOverBillionGaku", htsB01Row)  '２項様式と下位で桁を揃えるため
                    SetMoneyValue(report, "OtherHojinZei", htsB01Row)  '２項様式と下位で桁を揃えるため
                End If

                'つづく罫線　初期表示、非表示に設定
                report.Visible("DelLineTsusanHojin1-O", True)
                ' The four lines of the two DelLineTsusanHojin groups are all made visible here,
                ' and nothing later in this method changes them.
                report.Visible("DelLineTsusanHojin1-U", True)
                report.Visible("DelLineTsusanHojin2-O", True)
                report.Visible("DelLineTsusanHojin2-U", True)

                '資本金額が1億円超、または非中小法人である場合
                '18.(1) 県民税：「9.2%の税率が適用される所得の金額に係る法人税額」非表示
                '15.   県民税：「9.2%の税率が適用される所得の金額に係る法人税額」非表示
                If New String() {"0", "4"}.Contains(basicInfoRow.HojinKbn) AndAlso
                   (100000000 < NullReplace.NDec(komonSakiRow!Shihonkin) OrElse "1".Equals(basicInfoRow.HiChushoHojinKbn)) Then
                    ' Reached when HojinKbn is "0" or "4" and capital is above 100,000,000 or
                    ' HiChushoHojinKbn is "1". For example, class "0" with capital 150,000,000
                    ' hides all of the 19, 15 and 17 rate lines, while capital of exactly
                    ' 100,000,000 with HiChushoHojinKbn "0" goes to the Else branch.
                    report.Visible("ChushoUnderRateDelLine19-O", False)
                    report.Visible("ChushoUnderRateDelLine19-U", False)
                    report.Visible("ChushoUnderRateDelLine15-O", False)
                    report.Visible("ChushoUnderRateDelLine15-U", False)
                    '２項様式
                    '17.(15)※2（県民税保険者：保険者控除適用）罫線：左(ChushoUnderRateDelLine17L-O,U) 非表示
                    '17.(15)※2（県民税保険者：保険者控除適用）罫線：右(ChushoUnderRateDelLine17R-O,U) 非表示
                    report.Visible("ChushoUnderRateDelLine17L-O", False)
                    report.Visible("ChushoUnderRateDelLine17L-U", False)
                    report.Visible("ChushoUnderRateDelLine17R-O", False)
                    report.Visible("ChushoUnderRateDelLine17R-U", False)
                Else
                    '18.(1) 県民税： 罫線（左：ChushoUnderRateDelLine19-O,U)　19%以外は非表示
                    If NullReplace.NDec(htsB01Row!ChushoUnderRate) = 19 Then
                        ' In the Else branch each rate line group is tied to one exact value of
                        ' ChushoUnderRate, so no more than one group is shown. For example, 17
                        ' shows only the 17L/R lines, and a rate such as 18 hides all three
                        ' groups.
                        report.Visible("ChushoUnderRateDelLine19-O", True)
                        report.Visible("ChushoUnderRateDelLine19-U", True)
                    Else
                        report.Visible("ChushoUnderRateDelLine19-O", False)
                        report.Visible("ChushoUnderRateDelLine19-U", False)
                    End If

                    '15. 県民税：（15）の計算 罫線（左：ChushoUnderRateDelLine15-O,U)　15%以外は非表示
                    If NullReplace.NDec(htsB01Row!ChushoUnderRate) = 15 Then
                        report.Visible("ChushoUnderRateDelLine15-O", True)
                        report.Visible("ChushoUnderRateDelLine15-U", True)
                    Else
                        report.Visible("ChushoUnderRateDelLine15-O", False)
                        report.Visible("ChushoUnderRateDelLine15-U", False)
                    End If

                    '17.(15)※2 罫線：左(ChushoUnderRateDelLine17L-O,U),右(ChushoUnderRateDelLine17R-O,U)　17%である場合に表示
                    If NullReplace.NDec(htsB01Row!ChushoUnderRate) = 17 Then
                        report.Visible("ChushoUnderRateDelLine17L-O", True)
                        report.Visible("ChushoUnderRateDelLine17L-U", True)
                        report.Visible("ChushoUnderRateDelLine17R-O", True)
                        report.Visible("ChushoUnderRateDelLine17R-U", True)
                    Else
                        report.Visible("ChushoUnderRateDelLine17L-O", False)
                        report.Visible("ChushoUnderRateDelLine17L-U", False)
                        report.Visible("ChushoUnderRateDelLine17R-O", False)
                        report.Visible("ChushoUnderRateDelLine17R-U", False)
                    End If
                End If

                '23.2%の場合 罫線：左　表示
                If NullReplace.NDec(htsB01Row!OtherShotokuRate) = 23.2D Then
                    ' Decimal equality ignores scale, so a stored rate of 23.20 matches 23.2D. Any
                    ' other rate hides these left lines.
                    report.Visible("OtherShotokuRateDelLineLeft-O", True)
                    report.Visible("OtherShotokuRateDelLineLeft-U", True)
                Else
                    report.Visible("OtherShotokuRateDelLineLeft-O", False)
                    report.Visible("OtherShotokuRateDelLineLeft-U", False)
                End If

                '19%の場合 罫線：右　表示
                If NullReplace.NDec(htsB01Row!OtherShotokuRate) = 19 Then
                    ' This check is independent of the 23.2 check, so a rate that is neither value
                    ' hides both the left and the right line pairs.
                    report.Visible("OtherShotokuRateDelLineRight-O", True)
                    report.Visible("OtherShotokuRateDelLineRight-U", True)
                Else
                    report.Visible("OtherShotokuRateDelLineRight-O", False)
                    report.Visible("OtherShotokuRateDelLineRight-U", False)
                End If

                ' 地方法人税申告書がある場合
                If Not IsDBNull(commonRow("ChihoHojinzeiShinkokusho")) Then
                    ' These are written only when the local corporate tax return column is
                    ' non-null. Only the first two print a zero value.
                    SetMoneyValue(report, "ChihoShotokuHojinZeiJiyo", htsB01Row, True)  '２項様式と下位で桁を揃えるため
                    SetMoneyValue(report, "ChihoRyuhoHojinZeiJiyo", htsB01Row, True)  '２項様式と下位で桁を揃えるため

                    SetMoneyValue(report, "ChihoShotokuHojinSotogakuJiyo", htsB01Row)  '２項様式と下位で桁を揃えるため
                    SetMoneyValue(report, "ChihoRyuhoHojinSotogakuJiyo", htsB01Row)  '２項様式と下位で桁を揃えるため
                End If
                ' 申告区分が「0」または「2」の場合
                If "0".Equals(basicInfoRow.ShinkokuKbn) OrElse "2".Equals(basicInfoRow.ShinkokuKbn) Then
                    ' For ShinkokuKbn "0" or "2" with that return present, all eight frame lines
                    ' of the ChihoShuseiNofuZeiJiyo box are hidden. If the return is absent, this
                    ' method does not touch them for these classes.
                    If Not IsDBNull(commonRow("ChihoHojinzeiShinkokusho")) Then
                        report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-O", False)      '49. (50)※ 斜線又は枠の非表示（罫線 枠　左上）
                        report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-U", False)      '49. (50)※ 斜線又は枠の非表示（罫線 枠　左上）
                        report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-O", False)    '49. (50)※ 斜線又は枠の非表示（罫線 枠　右上）
                        report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-U", False)    '49. (50)※ 斜線又は枠の非表示（罫線 枠　右上）
                        report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-O", False)    '49. (50)※ 斜線又は枠の非表示（罫線 枠　左下）
                        report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-U", False)    '49. (50)※ 斜線又は枠の非表示（罫線 枠　左下）
                        report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-O", False)     '49. (50)※ 斜線又は枠の非表示（罫線 枠　右下）
                        report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-U", False)     '49. (50)※ 斜線又は枠の非表示（罫線 枠　右下）
                    End If
                End If

                ' 申告区分が「0」「2」以外の場合
                If Not "0".Equals(basicInfoRow.ShinkokuKbn) AndAlso Not "2".Equals(basicInfoRow.ShinkokuKbn) Then
                    ' This block is the exact complement of the "0"/"2" test above, so for any
                    ' ShinkokuKbn only one of the two frame line paths runs.
                    If Not IsDBNull(commonRow("HojinzeiShinkokusho")) Then

                        '49. ※この申告により納付すべき法人税
                        SetMoneyValue(report, "ShuseiHojinZei", htsB01Row)  '２項様式と下位で桁を揃えるため
                        SetMoneyValue(report, "ShuseiKampuGakuSoto", htsB01Row)  '２項様式と下位で桁を揃えるため
                        SetMoneyValue(report, "ShuseiKampuGaku", htsB01Row)  '２項様式と下位で桁を揃えるため
                        SetMoneyValue(report, "ShuseiNofuZeiSoto", htsB01Row)  '２項様式と下位で桁を揃えるため
                        SetMoneyValue(report, "ShuseiNofuZei", htsB01Row, True)  '２項様式と下位で桁を揃えるため
                    End If

                    If Not IsDBNull(commonRow("ChihoHojinzeiShinkokusho")) Then

                        ' Of these four amounts only ChihoShuseiNofuZeiJiyo prints zero; the other
                        ' three stay blank at zero.
                        SetMoneyValue(report, "ChihoShuseiKakuteiHojinZeiJiyo", htsB01Row)  '２項様式と下位で桁を揃えるため
                        SetMoneyValue(report, "ChihoShuseiChukanKampuJiyo", htsB01Row)  '２項様式と下位で桁を揃えるため
                        SetMoneyValue(report, "ChihoShuseiKampuJiyo", htsB01Row)  '２項様式と下位で桁を揃えるため
                        ' Below, the visible frame lines are chosen from two amounts, and in each
                        ' case exactly one corner pair is hidden.
                        SetMoneyValue(report, "ChihoShuseiNofuZeiJiyo", htsB01Row, True)  '２項様式と下位で桁を揃えるため

                        ' "ChihoKakuteiHojinZei" >0 なら
                        If 0 < NullReplace.NDec(htsB01Row("ChihoKakuteiHojinZei")) Then
                            ' "ChihoShuseiKakuteiHojinZeiJiyo" がプラスの場合
                            If 0 < NullReplace.NDec(htsB01Row("ChihoShuseiKakuteiHojinZeiJiyo")) Then
                                ' Case where ChihoKakuteiHojinZei and
                                ' ChihoShuseiKakuteiHojinZeiJiyo are both positive: the upper left
                                ' pair is hidden and the other six lines are shown.
                                report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-O", False)
                                report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-U", False)
                                report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-O", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-U", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-O", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-U", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-O", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-U", True)
                            Else
                                ' ChihoKakuteiHojinZei is positive but the amended amount is zero
                                ' or less, for example 5000 and -200: only the upper right pair is
                                ' hidden.
                                report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-O", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-U", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-O", False)
                                report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-U", False)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-O", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-U", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-O", True)
                                report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-U", True)
                            End If
                        Else
                            ' ChihoKakuteiHojinZei is zero or less: whatever the amended amount
                            ' is, only the lower right pair is hidden.
                            report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-O", True)
                            report.Visible("ChihoShuseiNofuZeiJiyoUpLeftPrintDelLine-U", True)
                            report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-O", True)
                            report.Visible("ChihoShuseiNofuZeiJiyoUpRightPrintDelLine-U", True)
                            report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-O", True)
                            report.Visible("ChihoShuseiNofuZeiJiyoDownLeftPrintDelLine-U", True)

                            '49. (50)※ 斜線又は枠の非表示（罫線 枠　右下）
                            report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-O", False)
                            ' If the local corporate tax return column is null, none of the three
                            ' frame line cases runs, so those lines keep the state the form gives
                            ' them.
                            report.Visible("ChihoShuseiNofuZeiJiyoDownRightPrintDelLine-U", False)
                        End If
                    End If
                End If

                '4項（32）
                SetMoneyValue(report, "TochiJotoZei32", htsB01Row)
                '5項左上（32-2）
                SetMoneyValue(report, "TochiJotoZei322", htsB01Row)
                '5項左下（33）
                SetMoneyValue(report, "TochiJotoZei33", htsB01Row)
                '合計（40）
                SetMoneyValue(report, "ChihoGaikokuZeiGaku", htsB01Row)
                '控除額（41）
                SetMoneyValue(report, "ChihoGaikokuKojoGaku", htsB01Row)
                '控除しきれなかった額（42）
                SetMoneyValue(report, "ChihoKojoRemainderKingaku", htsB01Row)

            Finally
                ' Only basicInfo is disposed here; the untyped rows belong to info.Data and are
                ' left alone.
                basicInfo.Dispose()
                basicInfo = Nothing
            End Try
        End Sub

        ''' --------------------------------------------------------------------------
        ''' <summary>
        '''     値の設定
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="targetObjectName">対象オブジェクト名</param>
        ''' <param name="sourceRow">データソース</param>
        ''' --------------------------------------------------------------------------
        Private Sub SetRateValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow)
            ' Rates use the "#0.0" mask with length 4 and False as the last argument, while
            ' amounts use length 19 and True.
            report.Text(targetObjectName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(targetObjectName)), "#0.0", 4, False))
        End Sub

        ''' --------------------------------------------------------------------------
        ''' <summary>
        '''  金額データをフォーマットしてセットする。
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="targetObjectName">対象オブジェクト名</param>
        ''' <param name="sourceRow">データソース</param>
        ''' <param name="showZero">ゼロを表示するか</param>
        ''' --------------------------------------------------------------------------
        Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow, Optional ByVal showZero As Boolean = False)
            ' The default mask ends in #, so no digit is forced where the value has none; the
            ' showZero mask ends in 0, which forces a zero digit.
            Dim maskBuild As String = "#,###,###,###,###"

            ' The flag changes only the last placeholder of the mask; length 19 and the True
            ' argument are the same for every amount.
            If showZero Then
                maskBuild = "#,###,###,###,##0"
            End If

            '金額をフォーマットにあわせてセット
            report.Text(targetObjectName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow.Item(targetObjectName)), maskBuild, 19, True))
        End Sub
    End Class
End Namespace

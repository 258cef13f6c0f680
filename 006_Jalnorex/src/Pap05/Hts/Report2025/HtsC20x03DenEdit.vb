' Prints one HTCYK300 form page for each row of M_HtsC20x03. OutputEdit walks those rows and
' stores the row index in CurrentPage. For each page it opens the form, calls PositionSetting and
' then EditDataSet. EditDataSet uses CurrentPage to pick its row and writes every field through
' Report.Text. On each page it merges three lookup tables into member data holders and calls
' GetPrintUmu, which fetches the print-item settings once and caches them in a field for the
' following pages.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' HtsC20x03DenEditクラスの定義を行います。
    ''' </summary>
    ''' <remarks>電子申告データのEdit処理を行うクラスです。</remarks>
    <ClassVersion("11.4.0")>
    Public Class HtsC20x03DenEdit
        Inherits HtsEditBase

        ''' <summary>
        ''' Passed as the class key to PrintUmu in GetPrintUmu, so the print-item settings are
        ''' looked up under this exact string.
        ''' </summary>
        Private Const ClassName As String = "HtsC20x03DenEdit"
        ''' <summary>
        ''' Written by OutputEdit before each EditDataSet call. EditDataSet uses it as the row index
        ''' into M_HtsC20x03, so the two methods must run in that order for every page.
        ''' </summary>
        Private CurrentPage As Integer = 0
        '法人本社・支社の住所が同一の場合は１を指定
        Private AddressOutputKbn As Boolean = False
        ''' <summary>
        ''' Set by GetPrintUmu on every page. It stays True when no customize data is given or its
        ''' PrintKbn is off.
        ''' </summary>
        Private PrintKanyoZeirishiName As Boolean = True
        ''' <summary>
        ''' Set by GetPrintUmu on every page. EditDataSet prints the WA-TEL phone field only while
        ''' this is True.
        ''' </summary>
        Private PrintKanyoZeirishiTel As Boolean = True

        'e-tax対応
        Private Const ZeimokuKbn As String = "504"
        ''' <summary>
        ''' Assigned in OutputEdit from the M_CmmKomonsakiKeiriTantosha table. EditDataSet falls
        ''' back to its first row when a page row does not supply its own KeiriSekininsha values.
        ''' </summary>
        Private TblCmmKomonsakiKeiriTantosha As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaDataTable
        ''' <summary>印字項目設定結果データ取得</summary>
        ''' <remarks>印字項目設定結果データを取得する</remarks>
        Private printItemResult As Framework.Data.PrintItemSettingResultData = Nothing
        ''' <summary>
        ''' These three holders live for the whole OutputEdit run. EditDataSet merges the matching
        ''' dataset tables into them on every page, and the lookups then run against the merged
        ''' copies.
        ''' </summary>
        Private seimokuData As DssELtaxNozeishaZeimokuInfoData = New DssELtaxNozeishaZeimokuInfoData()
        Private kanriData As DssELtaxZeimuJimushoData = New DssELtaxZeimuJimushoData
        Private htsjigyosho As HtsJigyoshoInfoData = New HtsJigyoshoInfoData

        ''' <summary>
        ''' OutputEdit処理
        ''' </summary>
        ''' <param name="Report">EngineBase</param>
        ''' <param name="info">OutputInfo</param>
        ''' <remarks>電子申告データのOutputEdit処理を行う</remarks>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
            ' Only M_HtsC20x03 decides the page count. Every other table is read from the same
            ' dataset inside EditDataSet.
            Dim ds As DataSet = info.Data
            Dim count As Integer = 0
            Try

                ' Gives the last row index for the loop. With 3 rows, count is 2 and pages 0, 1
                ' and 2 are produced. With no rows, count stays 0 and the loop still runs once
                ' with i = 0; on that page EditDataSet skips its row-based block.
                If ds.Tables("M_HtsC20x03").Rows.Count - 1 < 0 Then
                    count = 0
                Else
                    count = ds.Tables("M_HtsC20x03").Rows.Count - 1
                End If
                ' Kept in a field because EditDataSet gets only Report and info and reads this
                ' table through the member.
                Me.TblCmmKomonsakiKeiriTantosha = ds.Tables("M_CmmKomonsakiKeiriTantosha")

                For i As Integer = 0 To count

                    ' Must be set before EditDataSet runs, because EditDataSet reads
                    ' Rows(CurrentPage) from M_HtsC20x03 and again for the WA-TEL field.
                    CurrentPage = i

                    'データセットから個人分のレコードを取得しフォームオープン
                    Report.FormOpen("HTCYK300", False)
                    ' Both layers A and B are selected before any text is placed, so the fixed
                    ' positions and data values below go onto them.
                    Report.LayerSet("A,B")

                    '固定文字の配置
                    PositionSetting(Report, info)

                    '実データの設定
                    EditDataSet(Report, info)

                    ' Exceptions from FormClose are swallowed, so a failed close does not stop the
                    ' remaining pages from being produced.
                    Try
                        Report.FormClose()
                    Catch ex As Exception

                    End Try

                Next

            Catch ex As Framework.Library.Pap05Exception
                ' Only Pap05Exception is caught here and rethrown as Pap05DBException with a fixed
                ' message. Other exception types pass out unchanged.
                Throw New Framework.Library.Pap05DBException("帳票出力処理時にエラーが発生しました。", ex)
            End Try

            ' Runs once, after all pages, because EditDataSet keeps merging into these holders on
            ' every page.
            seimokuData.Dispose()
            kanriData.Dispose()

        End Sub

        ''' <summary>
        ''' EditDataSet処理
        ''' </summary>
        ''' <param name="Report">EngineBase</param>
        ''' <param name="info">OutputInfo</param>
        ''' <remarks>電子申告データのOutputEdit処理を行う</remarks>
        Public Overrides Sub EditDataSet( _
            ByVal Report As Framework.Report.Engine.EngineBase _
            , ByVal info As Framework.Report.Engine.OutputInfoItem)
            Dim ShikuchosonCode As String = ""
            Dim CustomOjb As HtsReportDataHolderData
            Dim ds As DataSet = info.Data
            ' Converts the DBNull-checked dates below into JapaneseEra values, whose Era, Year,
            ' Month and Day fill the era-style date fields.
            Dim dateUtil As Framework.Library.DateUtil = New Framework.Library.DateUtil
            Dim ShitenAddressOutputFlg As Boolean = False

            ' Merged again on every call, so each page sees these three tables in the holders used
            ' by the lookups further down.
            Me.seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
            Me.kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
            Me.htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

            ' CustomOjb stays Nothing when no customize object is given. GetPrintUmu and the
            ' submission-date block both handle that case.
            If Not IsNothing(info.Customize) Then
                CustomOjb = DirectCast(info.Customize, HtsReportDataHolderData)
            End If

            ' Runs before any field is written, so PrintKanyoZeirishiTel is current when the
            ' WA-TEL check near the end of this method reads it.
            GetPrintUmu(CustomOjb, info)

            If IsDBNull(ds.Tables("M_HtsC20x03")) Or IsDBNull(ds.Tables("M_HtsBasicInfo")) Or IsDBNull(ds.Tables("M_HtsC20x03Meisai")) Or IsDBNull(ds.Tables("M_CmmKomonsakiInfo")) _
                    Or IsDBNull(ds.Tables("M_HtsChihoBasicInfo")) Or IsDBNull(ds.Tables("M_HtsJigyoshoInfo")) Then
                Exit Sub
            End If

            ' The method leaves early only when all six tables are empty at once, because the
            ' conditions are joined with And. If any single table has rows, editing continues.
            If ds.Tables("M_HtsBasicInfo").Rows.Count < 1 And ds.Tables("M_HtsC20x03").Rows.Count < 1 And ds.Tables("M_HtsC20x03Meisai").Rows.Count < 1 _
                                                    And ds.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 And ds.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 _
                                                    And ds.Tables("M_HtsJigyoshoInfo").Rows.Count < 1 Then
                Exit Sub
            End If

            Dim dr As DataRow = Nothing
            ' Reads the first row of M_HtsChihoBasicInfo without a row-count check, so that table
            ' needs at least one row here. AddressOutputKbn is only ever set to True in this
            ' class; once set, it stays True for the later pages of the run.
            With ds.Tables("M_HtsChihoBasicInfo").Rows(0)
                If NBool(.Item("AddressOutputKbn")) Then
                    AddressOutputKbn = True
                End If
            End With


            If (ds.Tables("M_HtsC20x03").Rows.Count > 0) Then
                ' Picks the row for the current page. The same row drives every field up to the
                ' end of this With block.
                With ds.Tables("M_HtsC20x03").Rows(CurrentPage)
                    ShikuchosonCode = NStr(.Item("ShikuchosonCode"))

                    ' Both values are trimmed before the comparison, so two empty values also
                    ' count as equal. When they are equal, the branch phone, branch address and
                    ' (本社) outputs below are skipped.
                    If NStr(.Item("HontenAddressJigyosyoRendo")).Trim = NStr(.Item("ShitenAddressJigyosyoRendo")).Trim Then
                        ShitenAddressOutputFlg = True
                    Else
                        ShitenAddressOutputFlg = False
                    End If
                    '通番
                    Dim SeiriNumber As String = NStr(.Item("SeiriNumber"))
                    Report.Text("WA-D203-000-Z-SEIRI-BAN", SeiriNumber)
                    '事務所コード
                    Dim JimushoCode As String = NStr(.Item("JimushoCode"))
                    Report.Text("WA-D203-000-Z-ZIMUSYO", JimushoCode)
                    '法人番号
                    Dim HojinNumber As String = NStr(.Item("HojinNumber"))
                    Report.Text("WA-D203-000-Z-HOZIN-BAN", HojinNumber)
                    '新規
                    Dim ShinkiKbn As String = NStr(.Item("ShinkokuKbn"))
                    Report.Text("WA-D203-000-Z-SHINKOKU", ShinkiKbn)
                    '申告日
                    If (Not CustomOjb Is Nothing) Then
                        If (Not CustomOjb.TeishutsuYear.Equals("")) Then
                            If Not CustomOjb.TeishutsuYear.Equals("") Then
                                Dim TeishutsuEra As String = If(Not String.IsNullOrEmpty(CustomOjb.TeishutsuEra), CustomOjb.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())
                                Report.Text("WA-D000-000-TG-MEI", TeishutsuEra)

                                ' Year 1 prints as 元. Other years go through Format "##" and RSet
                                ' to width 2, so year 7 becomes " 7" and year 12 stays "12". Month
                                ' and day use the same padding.
                                If NInt(CustomOjb.TeishutsuYear) = 1 Then
                                    Report.Text("WA-D000-000-TYY", "元")
                                Else
                                    Report.Text("WA-D000-000-TYY", RSet(Format(NInt(CustomOjb.TeishutsuYear), "##"), 2))
                                End If
                                Report.Text("WA-D000-000-TMM", RSet(Format(NInt(CustomOjb.TeishutsuMonth), "##"), 2))
                                Report.Text("WA-D000-000-TDD", RSet(Format(NInt(CustomOjb.TeishutsuDay), "##"), 2))
                            End If
                        End If
                    End If
                    Dim TeishutsusakiName As String = NStr(.Item("TeishutsusakiName"))
                    Report.Text("WA-D203-000-ZEI-MEI", TeishutsusakiName)

                    ' The lookup key is the first five bytes of ShikuchosonCode, taken with MidB.
                    ' The result is used only as a fallback for the two code fields below.
                    Dim tblTeishutsusakiTmp As DataSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, Framework.Library.Strings.MidB(NStr(.Item("ShikuchosonCode")), 1, 5))
                    '地方公共団体コード
                    If NStr(.Item("EltaxChihoKokyoCode")) = "" AndAlso tblTeishutsusakiTmp.Tables(0).Rows.Count = 1 Then
                        Report.Text("EltaxChihoKokyoCode", tblTeishutsusakiTmp.Tables(0).Rows(0)("Code"))
                    Else
                        Report.Text("EltaxChihoKokyoCode", NStr(.Item("EltaxChihoKokyoCode")))
                    End If
                    '税務事務所コード
                    If NStr(.Item("EltaxZeimuJimushoCode")) = "" AndAlso tblTeishutsusakiTmp.Tables(0).Rows.Count = 1 Then
                        Report.Text("EltaxZeimuJimushoCode", tblTeishutsusakiTmp.Tables(0).Rows(0)("NarrowCode"))
                    Else
                        Report.Text("EltaxZeimuJimushoCode", NStr(.Item("EltaxZeimuJimushoCode")))
                    End If
                    '市町村コード
                    Report.Text("DEN-ZEI-SHICHOSON-CD", NStr(.Item("ShikuchosonCode")))
                    '都道府県名
                    Report.Text("DEN-ZEI-TODOFUKEN-NM", NStr(.Item("TodofukenName")))
                    '市町村名
                    Report.Text("DEN-ZEI-SHICHOSON-NM", NStr(.Item("ShichosonName")))
                    Dim ShitenTel1 As String
                    Dim ShitenTel2 As String
                    Dim ShitenTel3 As String
                    ' HojinFuriganaKbn picks between the Rendo phone parts and the plain parts.
                    ' The same flag also chooses the furigana and name sources below.
                    If Not NBool(.Item("HojinFuriganaKbn")) Then
                        ShitenTel1 = NStr(.Item("NozeichiTelShigaiRendo"))
                        ShitenTel2 = NStr(.Item("NozeichiTelShinaiRendo"))
                        ShitenTel3 = NStr(.Item("NozeichiTelBangoRendo"))
                    Else
                        ShitenTel1 = NStr(.Item("NozeichiTelShigai"))
                        ShitenTel2 = NStr(.Item("NozeichiTelShinai"))
                        ShitenTel3 = NStr(.Item("NozeichiTelBango"))
                    End If

                    ' The three parts are joined with hyphens. Parts 11, 22 and 33 give
                    ' "11-22-33", and three empty parts give "--".
                    Dim ShitenTel As String = ShitenTel1 & "-" & ShitenTel2 & "-" & ShitenTel3
                    ' The branch phone prints only in e-tax mode and only when the head and branch
                    ' address values differ. With AddressOutputKbn on, the joined row phone
                    ' prints; with it off, the Tel of the matching office row prints.
                    If ReportCommonInfo.Instance.Etax AndAlso Not ShitenAddressOutputFlg Then
                        If Not AddressOutputKbn Then
                            ' This takes the first office row whose ShichosonCode matches the
                            ' page's municipality. When no row matches, the phone is left empty.
                            ' Because the member datasets are merged again
                            ' on every page, a repeated row does not change which row is found
                            ' first.
                            dr = htsjigyosho.M_HtsJigyoshoInfo.AsEnumerable().Where(Function(t) NStr(t("ShichosonCode")) = NStr(.Item("ShikuchosonCode"))).FirstOrDefault
                            If dr IsNot Nothing Then
                                Report.Text("WR-TEL-02", NStr(dr.Item("Tel")))
                            End If

                        Else
                            Report.Text("WR-TEL-02", ShitenTel)
                        End If
                    End If

                    '法人　フリガナ
                    Dim KomonsakiBuf As String
                    If Not NBool(.Item("HojinFuriganaKbn")) Then
                        ' When HojinFuriganaKbn is off, the furigana comes from the first row of
                        ' M_CmmKomonsakiInfo, so that table needs a row. Either source is
                        ' converted to full-width hiragana.
                        KomonsakiBuf = Microsoft.VisualBasic.StrConv(NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiNameFurigana")), VbStrConv.Wide + VbStrConv.Hiragana)
                    Else
                        KomonsakiBuf = Microsoft.VisualBasic.StrConv(NStr(.Item("HojinFurigana")), VbStrConv.Wide + VbStrConv.Hiragana)
                    End If

                    Report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", KomonsakiBuf)

                    '法人　名称
                    Dim HojinName As String
                    If Not NBool(.Item("HojinFuriganaKbn")) Then
                        HojinName = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                    Else
                        HojinName = NStr(.Item("HojinName"))
                    End If
                    Report.Text("WA-B000-000-H-MEI", HojinName)
                    '代表者　フリガナ
                    Dim DaihyoName As String
                    ' Same pattern as the company furigana: when the flag is off, the value comes
                    ' from the first M_CmmKomonsakiInfo row, and it is then converted to
                    ' full-width hiragana.
                    If Not NBool(.Item("DaihyoshaFuriganaKbn")) Then
                        DaihyoName = Microsoft.VisualBasic.StrConv(NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaNameFurigana")), VbStrConv.Wide + VbStrConv.Hiragana)
                    Else
                        DaihyoName = Microsoft.VisualBasic.StrConv(NStr(.Item("DaihyoshaFurigana")), VbStrConv.Wide + VbStrConv.Hiragana)
                    End If
                    Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", DaihyoName)

                    '代表者　名称
                    Dim DaihyoMei As String
                    If Not NBool(.Item("DaihyoshaNameKbn")) Then
                        DaihyoMei = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaName"))
                    Else
                        DaihyoMei = NStr(.Item("DaihyoshaName"))
                    End If

                    ' A DaihyoshaNameOutputKbn of "1" or "2" prints the name. "0" and any other
                    ' value leave WA-B000-000-DC-SHIMEI empty.
                    Select Case NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("DaihyoshaNameOutputKbn"))
                        Case "1", "2"
                            Report.Text("WA-B000-000-DC-SHIMEI", DaihyoMei)
                        Case "0"

                    End Select

                    ' When the row flag is on, the row's own furigana is used. Otherwise the first
                    ' row of TblCmmKomonsakiKeiriTantosha is used, if that table has rows. If
                    ' neither applies, the local is never assigned and Report.Text gets Nothing.
                    Dim KeiriTantosaFuriganaKbn As Boolean = NBool(.Item("KeiriSekininshaFuriganaKbn"))
                    Dim KeiriTantosaFurigana As String
                    If KeiriTantosaFuriganaKbn Then
                        KeiriTantosaFurigana = StrConv(NStr(.Item("KeiriSekininshaFurigana")), VbStrConv.Wide + VbStrConv.Hiragana)
                    ElseIf 0 < TblCmmKomonsakiKeiriTantosha.Rows.Count Then
                        KeiriTantosaFurigana = StrConv(TblCmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana, VbStrConv.Wide + VbStrConv.Hiragana)
                    End If
                    Report.Text("KeiriSekininshaFurigana", KeiriTantosaFurigana)
                    ' The name uses the same two-step choice as the furigana above: the row value
                    ' when KeiriSekininshaNameKbn is on, otherwise the first Keiri table row if
                    ' one exists.
                    Dim KeiriTantosaOutputKbn As Boolean = NBool(.Item("KeiriSekininshaNameKbn"))
                    Dim KeiriTantosa As String
                    If KeiriTantosaOutputKbn Then
                        KeiriTantosa = NStr(.Item("KeiriSekininshaName"))
                    ElseIf 0 < TblCmmKomonsakiKeiriTantosha.Rows.Count Then
                        KeiriTantosa = TblCmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
                    End If
                    Report.Text("WA-B000-000-C-KEIRI", KeiriTantosa)

                    '業種
                    Dim Gyoshu As String
                    ' When JigyoShumokuKbn is off, the value comes from the first
                    ' M_CmmKomonsakiInfo row; otherwise it comes from the page row.
                    If Not NBool(.Item("JigyoShumokuKbn")) Then
                        Gyoshu = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("JigyoShumoku"))
                    Else
                        Gyoshu = NStr(.Item("JigyoShumoku"))
                    End If
                    Report.Text("WA-B000-000-GYOSYU", Gyoshu)
                    '支社の所在地 
                    Dim Address As String = NStr(.Item("ShitenAddress"))
                    If ReportCommonInfo.Instance.Etax AndAlso Not ShitenAddressOutputFlg Then
                        If Not AddressOutputKbn Then
                            dr = htsjigyosho.M_HtsJigyoshoInfo.AsEnumerable().Where(Function(t) NStr(t("ShichosonCode")) = NStr(.Item("ShikuchosonCode"))).FirstOrDefault
                            If dr IsNot Nothing Then
                                Report.Text("WA-C000-001-SYOZAICHI", NStr(dr.Item("Todoufuken")) & NStr(dr.Item("Shichoson")) & NStr(dr.Item("Address")))
                            End If
                        Else
                            Report.Text("WA-C000-001-SYOZAICHI", Address)
                        End If
                    End If

                    '法人本社所在地住所連動が 1:印字する の場合 (本社)と印字する
                    If AddressOutputKbn AndAlso Not ShitenAddressOutputFlg Then
                        Report.Text("WR-HONSYA", "(本社)")
                    End If

                    '法人本社所在地住所連動が 1:印字する の場合
                    If AddressOutputKbn AndAlso Not ShitenAddressOutputFlg Then
                        Dim HonskaHojinAddress As String = NStr(.Item("HontenAddress"))
                        Report.Text("WA-C000-000-HONSYA-ADR", HonskaHojinAddress)
                    End If

                    '用途
                    Dim Youto As String = ""
                    ' 控えバック扱い and デザインサンプル both leave Youto empty, and an empty Youto skips
                    ' WR-YOUTO entirely.
                    Select Case info.ReportSyurui
                        Case ReportSyurui.提出用
                            Youto = "提出用"
                        Case ReportSyurui.デザインサンプル
                            Youto = ""
                        Case ReportSyurui.提出用写
                            Youto = "提出用写"
                        Case ReportSyurui.控
                            Youto = "控用"
                        Case ReportSyurui.事務所用控
                            Youto = "事務所控用"
                    End Select
                    If Not Youto.Equals("") Then
                        Report.Text("WR-YOUTO", Youto)
                    End If

                    Dim jituzigyo As String
                    '前年納付済み法人税額
                    If NDec(.Item("ZennenHojinWarigaku")) >= 0 Then
                        jituzigyo = RSetFormat(NDec(.Item("ZennenHojinWarigaku")), "#########00", 13)
                        Report.Text("WA-D203-000-01", jituzigyo)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenHojinWarigaku")) * -1).ToString("#########00")
                        Report.Text("WA-D203-000-01", BufMeisaiHojinzeiGaku)
                    End If


                    '前年確定法人税額
                    Dim bufKakuteiHojinzeiGaku As String
                    If NDec(.Item("YoteiShinkokuZeigaku")) >= 0 Then
                        bufKakuteiHojinzeiGaku = RSetFormat(NDec(.Item("YoteiShinkokuZeigaku")), "#########00", 13)
                        Report.Text("WA-D203-000-02", bufKakuteiHojinzeiGaku)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("YoteiShinkokuZeigaku")) * -1).ToString("#########00")
                        Report.Text("WA-D203-000-02", BufMeisaiHojinzeiGaku)
                    End If
                    '前年修正法人税額
                    Dim bufZennenHojinzeiGaku As String
                    If NDec(.Item("ShuseiShinkokuHojinzeiGaku")) >= 0 Then
                        bufZennenHojinzeiGaku = RSetFormat(NDec(.Item("ShuseiShinkokuHojinzeiGaku")), "#########00", 13)
                        Report.Text("WA-D203-000-03", bufZennenHojinzeiGaku)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ShuseiShinkokuHojinzeiGaku")) * -1).ToString("#########00")
                        Report.Text("WA-D203-000-03", BufMeisaiHojinzeiGaku)
                    End If

                    '前年法人税額
                    Dim bufZennenHojinzeiGaku2 As String
                    If NDec(.Item("HojinzeiGaku")) >= 0 Then
                        bufZennenHojinzeiGaku2 = RSetFormat(NDec(.Item("HojinzeiGaku")), "#########00", 13)
                        Report.Text("WA-D203-000-04", bufZennenHojinzeiGaku2)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("HojinzeiGaku")) * -1).ToString("#########00")
                        Report.Text("WA-D203-000-04", BufMeisaiHojinzeiGaku)
                    End If

                    '均等割額（申告月数）
                    Dim bufKintoWarigakuJimushoTsukisu As String = RSetFormat(NDec(.Item("KintoWarigakuJimushoTsukisu")), "##", 2)
                    Report.Text("WA-D203-000-5", bufKintoWarigakuJimushoTsukisu)

                    '均等割額（金額）
                    Dim KintoWarigakuKingaku As String
                    ' Unlike the neighbouring amounts, this one uses a grouping pattern. A value
                    ' of -1234567 prints as "△1,234,567".
                    If NDec(.Item("KintoWarigakuKingaku")) >= 0 Then
                        KintoWarigakuKingaku = RSetFormat(NDec(.Item("KintoWarigakuKingaku")), "##,###,###,###", 16)
                        Report.Text("WA-D203-000-06-1", KintoWarigakuKingaku)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("KintoWarigakuKingaku")) * -1).ToString("##,###,###,###")
                        Report.Text("WA-D203-000-06-1", BufMeisaiHojinzeiGaku)
                    End If

                    '均等割額（適用税率）
                    Dim KintoWarigakuKingakuTekiyou As String
                    If NDec(.Item("KintoWarigakuKingakuTekiyou")) >= 0 Then
                        KintoWarigakuKingakuTekiyou = RSetFormat(NDec(.Item("KintoWarigakuKingakuTekiyou")), "#########00", 13)
                        Report.Text("WA-D203-000-06", KintoWarigakuKingakuTekiyou)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("KintoWarigakuKingakuTekiyou")) * -1).ToString("#########00")
                        Report.Text("WA-D203-000-06", BufMeisaiHojinzeiGaku)
                    End If

                    '市町村民税額
                    Dim Shichousonminzei As String
                    If NDec(.Item("Shichousonminzei")) >= 0 Then
                        Shichousonminzei = RSetFormat(NDec(.Item("Shichousonminzei")), "#########00", 13)
                        Report.Text("WA-D203-000-07", Shichousonminzei)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("Shichousonminzei")) * -1).ToString("#########00")
                        Report.Text("WA-D203-000-07", BufMeisaiHojinzeiGaku)
                    End If

                    '事務所事業所情報
                    Dim dvJigyosho As System.Data.DataView
                    ' Filters M_HtsJigyoshoInfo to the page's municipality code. Single quotes are
                    ' doubled so the RowFilter literal stays well formed: O'X becomes 'O''X'.
                    dvJigyosho = New DataView(ds.Tables("M_HtsJigyoshoInfo"))
                    dvJigyosho.RowFilter = "ShichosonCode = '" & CStr(.Item("ShikuchosonCode")).Replace("'", "''") & "'"
                    ' The field keys are numbered from 1 in view order: the first matching office
                    ' fills the -1 keys, the second the -2 keys, and so on. The view has no row
                    ' limit.
                    For cnt As Integer = 0 To dvJigyosho.Count - 1
                        Report.Text("WA-D203-000-S-MEISYO-" & (cnt + 1).ToString & "L", dvJigyosho(cnt).Item("JigyoshoName"))
                        Report.Text("WA-D203-000-S-SYOZAI-" & (cnt + 1).ToString, dvJigyosho(cnt).Item("Address"))
                        Report.Text("WA-D203-000-22-" & (cnt + 1).ToString, RSetFormat(NDec(dvJigyosho(cnt).Item("Jugyoshasu")), "########", 8))

                    Next

                    ' Printed from the page row's own total, not summed from the office rows
                    ' listed above.
                    Dim JimushoJigyoushoJugyoinTotal As String = RSetFormat(NDec(.Item("JimushoJigyoushoJugyoinTotal")), "########", 8)
                    Report.Text("DEN-D203-000-22", JimushoJigyoushoJugyoinTotal)

                    Dim ZennenMeisaiHojinzeiGaku As String
                    ' The "##########" pattern has no zero placeholder, so ToString of a negative
                    ' amount keeps only its digits. For example, -30 prints as "△30".
                    If NDec(.Item("ZennenMeisaiHojinzeiGakuKakko")) >= 0 Then
                        ZennenMeisaiHojinzeiGaku = RSetFormat(NDec(.Item("ZennenMeisaiHojinzeiGakuKakko")), "##########", 12)
                        Report.Text("WA-D00C-000-KINTO-YOTEI", ZennenMeisaiHojinzeiGaku)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiHojinzeiGakuKakko")) * -1).ToString("##########")
                        Report.Text("WA-D00C-000-KINTO-YOTEI", BufMeisaiHojinzeiGaku)
                    End If

                    ' This field uses the "#########0" pattern in both branches, so a single zero
                    ' digit is kept.
                    If NDec(.Item("ZennenMeisaiHojinzeiGaku")) >= 0 Then
                        Dim ZenkiMeisuiHojinzeiGakuYotei As String = RSetFormat(NDec(.Item("ZennenMeisaiHojinzeiGaku")), "#########0", 12)
                        Report.Text("WA-D00C-000-HOJN-YOTEI", ZenkiMeisuiHojinzeiGakuYotei)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiHojinzeiGaku")) * -1).ToString("#########0")
                        Report.Text("WA-D00C-000-HOJN-YOTEI", BufMeisaiHojinzeiGaku)
                    End If


                    '前年の法人税割額
                    Dim ZennenMeisaiHojinWarigaku As String
                    If NDec(.Item("ZennenMeisaiHojinWarigaku")) >= 0 Then
                        ZennenMeisaiHojinWarigaku = RSetFormat(NDec(.Item("ZennenMeisaiHojinWarigaku")), "##########", 12)
                        Report.Text("WA-D203-000-10", ZennenMeisaiHojinWarigaku)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiHojinWarigaku")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-10", BufMeisaiHojinzeiGaku)
                    End If

                    '左記のうち、特定寄付金税額控除額
                    Report.Text("ZennenMeisaiShichosonTokuteiKifuKojo", HtsReportCommon.NRSetFormat(.Item("ZennenMeisaiShichosonTokuteiKifuKojo"), "##########", 12, True))

                    '左記のうち、使途不明金加算税・使途秘匿金（使途秘匿渡加算税合いを含む）
                    Report.Text("ZennenMeisaiForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(.Item("ZennenMeisaiForeignShotokuKojoGaku"), "##########", 12, True))

                    '左記のうち、外国税額控除額
                    Dim ZennenMeisaiGaikokuKojo As String
                    If NDec(.Item("ZennenMeisaiGaikokuKojo")) >= 0 Then
                        ZennenMeisaiGaikokuKojo = RSetFormat(NDec(.Item("ZennenMeisaiGaikokuKojo")), "##########", 12)
                        Report.Text("WA-D203-000-11", ZennenMeisaiGaikokuKojo)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiGaikokuKojo")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-11", BufMeisaiHojinzeiGaku)
                    End If

                    '左記のうち、仮装経理に基く過大申告の法人税額控除額
                    Dim ZennenMeisaiKasouKeiriKojo As String
                    If NDec(.Item("ZennenMeisaiKasouKeiriKojo")) >= 0 Then
                        ZennenMeisaiKasouKeiriKojo = RSetFormat(NDec(.Item("ZennenMeisaiKasouKeiriKojo")), "##########", 12)
                        Report.Text("WA-D203-000-12", ZennenMeisaiKasouKeiriKojo)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiKasouKeiriKojo")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-12", BufMeisaiHojinzeiGaku)
                    End If

                    '左記のうち、租税条約などの実施に因り還付額に加算される配当課税額
                    Dim ZennenMeisaiSozeiJouyaku As String
                    If NDec(.Item("ZennenMeisaiSozeiJouyaku")) >= 0 Then
                        ZennenMeisaiSozeiJouyaku = RSetFormat(NDec(.Item("ZennenMeisaiSozeiJouyaku")), "##########", 12)
                        Report.Text("WA-D203-000-13", ZennenMeisaiSozeiJouyaku)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiSozeiJouyaku")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-13", BufMeisaiHojinzeiGaku)
                    End If

                    '納付すべき法人税額
                    Dim ZennenMeisaiNoufuHojinzei As String
                    ' The positive branch pads to width 13, while the negative branch uses the
                    ' "##########" pattern without padding.
                    If NDec(.Item("ZennenMeisaiNoufuHojinzei")) >= 0 Then
                        ZennenMeisaiNoufuHojinzei = RSetFormat(NDec(.Item("ZennenMeisaiNoufuHojinzei")), "##########", 13)
                        Report.Text("WA-D203-000-14", ZennenMeisaiNoufuHojinzei)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiNoufuHojinzei")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-14", BufMeisaiHojinzeiGaku)
                    End If

                    '仮装経理に基づく更正の場合　還付請求税額
                    Dim ZennenMeisaiShitoHitokukin As String
                    If NDec(.Item("ZennenMeisaiShitoHitokukin")) >= 0 Then
                        ZennenMeisaiShitoHitokukin = RSetFormat(NDec(.Item("ZennenMeisaiShitoHitokukin")), "##########", 13)
                        Report.Text("WA-D203-000-15", ZennenMeisaiShitoHitokukin)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiShitoHitokukin")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-15", BufMeisaiHojinzeiGaku)
                    End If

                    '差引申告の法人税額
                    Dim ZennenMeisaiSashihikiHojinzei As String
                    If NDec(.Item("ZennenMeisaiSashihikiHojinzei")) >= 0 Then
                        ZennenMeisaiSashihikiHojinzei = RSetFormat(NDec(.Item("ZennenMeisaiSashihikiHojinzei")), "##########", 13)
                        Report.Text("WA-D203-000-16", ZennenMeisaiSashihikiHojinzei)
                    Else
                        Dim BufMeisaiHojinzeiGaku As String
                        BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("ZennenMeisaiSashihikiHojinzei")) * -1).ToString("##########")
                        Report.Text("WA-D203-000-16", BufMeisaiHojinzeiGaku)
                    End If

                    '前年１月１日　年号
                    Dim BufZennenFrom As JapaneseEra
                    ' A DBNull ZennenFrom leaves all four fields blank. Otherwise the date is
                    ' turned into JapaneseEra, and year 1 prints as 元.
                    If Not IsDBNull(.Item("ZennenFrom")) Then
                        BufZennenFrom = dateUtil.ToJapaneseEra(CDate(.Item("ZennenFrom")))
                        If Not IsNothing(BufZennenFrom) Then
                            Report.Text("WA-D000-000-C-ZG-MEI", BufZennenFrom.Era)
                        End If

                        If BufZennenFrom.Year = 1 Then
                            Report.Text("WA-D000-000-ZGYO-ZYY", "元")
                        Else
                            Report.Text("WA-D000-000-ZGYO-ZYY", RSet(Format(BufZennenFrom.Year, "##"), 2))

                        End If

                        Report.Text("WA-D000-000-ZGYO-ZMM", RSet(Format(BufZennenFrom.Month, "##"), 2))
                        Report.Text("WA-D000-000-ZGYO-ZDD", RSet(Format(BufZennenFrom.Day, "##"), 2))
                    End If

                    '前年１月１日　年号
                    Dim BufZennenTo As JapaneseEra
                    ' Same handling as ZennenFrom, but for ZennenTo and the IG/I field keys.
                    If Not IsDBNull(.Item("ZennenTo")) Then
                        BufZennenTo = dateUtil.ToJapaneseEra(CDate(.Item("ZennenTo")))
                        If Not IsNothing(BufZennenTo) Then
                            Report.Text("WA-D000-000-C-IG-MEI", BufZennenTo.Era)
                        End If

                        If BufZennenTo.Year = 1 Then
                            Report.Text("WA-D000-000-ZGYO-IYY", "元")
                        Else
                            Report.Text("WA-D000-000-ZGYO-IYY", RSet(Format(BufZennenTo.Year, "##"), 2))

                        End If

                        Report.Text("WA-D000-000-ZGYO-IMM", RSet(Format(BufZennenTo.Month, "##"), 2))
                        Report.Text("WA-D000-000-ZGYO-IDD", RSet(Format(BufZennenTo.Day, "##"), 2))
                    End If

                    '本来の納期における徴収猶予額
                    Dim Choushu As String
                    ' Has no negative branch. The amount goes straight to RSetFormat with width
                    ' 13.
                    Choushu = RSetFormat(NDec(.Item("ChoushuYuyogaku")), "###########", 13)
                    Report.Text("WA-D203-000-ZEI-15-4", Choushu)

                    ' The tax accountant name comes from UserContext through FwkKomonsakiUtil, not
                    ' from the dataset.
                    Report.Text("DEN-ZEIRISHIMEI", Framework.UI.FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(UserContext)) 'e-tax直送化改修2025対応 2025/01

                End With

            End If
            ' nTotKingaku counts matching detail rows and numbers their field keys; it never sums
            ' amounts. If detail rows have codes A, B and A and the page code is A, the keys end
            ' in 1 and 2.
            Dim nTotKingaku As Integer
            If ds.Tables("M_HtsC20x03Meisai").Rows.Count > 0 Then
                nTotKingaku = 0
                For cnt As Integer = 0 To ds.Tables("M_HtsC20x03Meisai").Rows.Count - 1
                    With ds.Tables("M_HtsC20x03Meisai").Rows(cnt)
                        ' Both codes are trimmed before the comparison. ShikuchosonCode stays ""
                        ' when M_HtsC20x03 has no rows, so then only detail rows with a blank code
                        ' match.
                        If Trim(ShikuchosonCode) = Trim(NStr(.Item("ShikuchosonCode"))) Then
                            nTotKingaku += 1
                            Dim Key As String = "WA-D203-000-KUMEI-" & nTotKingaku.ToString.Trim
                            Dim Kubunmei As String = NStr(.Item("KuName"))
                            Report.Text(Key, Kubunmei)

                            Key = "WA-D203-000-CODE-" & nTotKingaku.ToString.Trim
                            Dim KubunCode As String = NStr(.Item("KuCode"))
                            Report.Text(Key, KubunCode)

                            Key = "WA-D203-000-TUKI-" & nTotKingaku.ToString.Trim
                            Dim Tsuki As Integer = NInt(.Item("Tsuki"))
                            ' The "##" pattern prints a zero month as an empty string and 12 as
                            ' "12". Jugyosha below uses "######" the same way.
                            Report.Text(Key, Tsuki.ToString("##"))

                            Key = "WA-D203-000-NIN-" & nTotKingaku.ToString.Trim
                            Dim Jugyoshasu As Integer = NInt(.Item("Jugyosha"))
                            Report.Text(Key, Jugyoshasu.ToString("######"))

                            Key = "WA-D203-000-KINTO-" & nTotKingaku.ToString.Trim
                            ' Negative amounts print as △ plus the "####00" pattern, so -7 becomes
                            ' "△07".
                            If NDec(.Item("KintowariGaku")) >= 0 Then
                                Dim Kintowari As String = RSetFormat(NDec(.Item("KintowariGaku")), "####00", 8)
                                Report.Text(Key, Kintowari)
                            Else
                                Dim BufMeisaiHojinzeiGaku As String
                                BufMeisaiHojinzeiGaku = "△" & (NDec(.Item("KintowariGaku")) * -1).ToString("####00")
                                Report.Text(Key, BufMeisaiHojinzeiGaku)
                            End If

                        End If
                    End With
                Next
            End If

            If ds.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                With ds.Tables("M_CmmKomonsakiInfo").Rows(0)

                    '法人番号
                    If DateValue("2016/1/1") <= UserContext.Komonsaki.FromJigyoNendo Then
                        Dim HojinNumber As String = NStr(.Item("HojinNumber"))
                        Report.Text("HojinNumber", HojinNumber)
                    End If


                    '住所１
                    If Not AddressOutputKbn Then
                        Dim Juusyo1 As String = NStr(.Item("Address1"))
                        Report.Text("WA-B000-000-N-ZYUSYO-O", Juusyo1)
                    End If
                    '住所２
                    If Not AddressOutputKbn Then
                        Dim Juusyo2 As String = NStr(.Item("Address2"))
                        Report.Text("WA-B000-000-N-ZYUSYO-U", Juusyo2)
                    End If
                    '電話番号
                    If Not AddressOutputKbn Then
                        Dim Tel1 As String = NStr(.Item("Tel1"))
                        Report.Text("WR-TEL-01", Tel1)
                    End If

                    ' Printed only when M_HtsC20x03 has rows and GetPrintUmu allowed the phone.
                    ' KanyoZeirishiTelKbn picks the company record's phone or the page row's own.
                    If ds.Tables("M_HtsC20x03").Rows.Count > 0 AndAlso PrintKanyoZeirishiTel Then
                        With ds.Tables("M_HtsC20x03").Rows(CurrentPage)
                            '関与税理士の電話
                            Dim KanyoTel As String

                            If Not NBool(.Item("KanyoZeirishiTelKbn")) Then
                                KanyoTel = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KanyoZeirishiTel"))
                            Else
                                KanyoTel = NStr(.Item("KanyoZeirishiTel"))
                            End If

                            Report.Text("WA-TEL", KanyoTel)
                        End With
                    End If


                End With
            End If

            '事業年度開始(年度開始)の和暦
            Dim BufDaFromZ As JapaneseEra '前期
            ' The fiscal-year start is converted to the Japanese era. Year 1 prints as 元; other
            ' years, months and days are padded to width 2.
            If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
                BufDaFromZ = dateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)

                If Not IsNothing(BufDaFromZ) Then
                    Report.Text("WA-B000-000-ZGYO-ZG-MEI", BufDaFromZ.Era)
                End If

                If BufDaFromZ.Year = 1 Then
                    Report.Text("WA-B000-000-ZGYO-ZYY", "元")
                Else
                    Report.Text("WA-B000-000-ZGYO-ZYY", RSet(Format(BufDaFromZ.Year, "##"), 2))

                End If

                Report.Text("WA-B000-000-ZGYO-ZMM", RSet(Format(BufDaFromZ.Month, "##"), 2))
                Report.Text("WA-B000-000-ZGYO-ZDD", RSet(Format(BufDaFromZ.Day, "##"), 2))
            End If

            '事業年度終了(年度終了)の和暦
            Dim BufDaToZ As JapaneseEra '終期
            ' Same conversion for the fiscal-year end, written to the IG/I field keys.
            If Not IsDBNull(UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
                BufDaToZ = dateUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)

                If Not IsNothing(BufDaToZ) Then
                    Report.Text("WA-B000-000-ZGYO-IG-MEI", BufDaToZ.Era)
                End If

                If BufDaToZ.Year = 1 Then
                    Report.Text("WA-B000-000-ZGYO-IYY", "元")
                Else
                    Report.Text("WA-B000-000-ZGYO-IYY", RSet(Format(BufDaToZ.Year, "##"), 2))

                End If

                Report.Text("WA-B000-000-ZGYO-IMM", RSet(Format(BufDaToZ.Month, "##"), 2))
                Report.Text("WA-B000-000-ZGYO-IDD", RSet(Format(BufDaToZ.Day, "##"), 2))
            End If

            If ds.Tables("M_HtsBasicInfo").Rows.Count > 0 Then
                With ds.Tables("M_HtsBasicInfo").Rows(0)
                    ' The negative branch uses the decimal's default ToString with no pattern, so
                    ' any fractional digits stored in the value are printed.
                    If NDec(.Item("ZenkiShisanOver")) >= 0 Then
                        Dim ZenkiShisanOver As String = RSetFormat(NDec(.Item("ZenkiShisanOver")), "#############", 15)
                        Report.Text("WA-D170-000-SINKOKU-ZEN", ZenkiShisanOver)
                    Else
                        Dim BufZenkiShisanOver As String
                        BufZenkiShisanOver = "△" & (NDec(.Item("ZenkiShisanOver")) * -1).ToString
                        Report.Text("WA-D170-000-SINKOKU-ZEN", BufZenkiShisanOver)
                    End If

                    If NDec(.Item("ZenkiShisanUnder")) >= 0 Then
                        Dim Shihonkin As String = RSetFormat(NDec(.Item("ZenkiShisanUnder")), "#############", 15)
                        Report.Text("WA-D000-000-SHIHONKIN", Shihonkin)
                    Else
                        Dim BufShihonkin As String
                        BufShihonkin = "△" & (NDec(.Item("ZenkiShisanUnder")) * -1).ToString
                        Report.Text("WA-D000-000-SHIHONKIN", BufShihonkin)
                    End If
                    Report.Text("ZenKimatsuShihonGassan", HtsReportCommon.NRSetFormat(.Item("ZenKimatsuShihonGassan"), "#############", 15, True))

                    Report.Text("ZenkiShisanTotal", HtsReportCommon.NRSetFormat(.Item("ZenkiShisanTotal"), "#############", 15, True))

                    ' Each date is converted only when it is not DBNull. A missing start or end
                    ' date leaves its four fields blank independently.
                    If Not IsDBNull(.Item("ChukanCalcDateFrom")) Then
                        Dim ChukanCalcDateFromStr As JapaneseEra
                        ChukanCalcDateFromStr = dateUtil.ToJapaneseEra(CDate(.Item("ChukanCalcDateFrom")))

                        If Not IsNothing(ChukanCalcDateFromStr) Then
                            Report.Text("WA-B000-000-C-ZG-MEI", ChukanCalcDateFromStr.Era)
                        End If

                        If ChukanCalcDateFromStr.Year = 1 Then
                            Report.Text("WA-B000-000-C-ZYY", "元")
                        Else
                            Report.Text("WA-B000-000-C-ZYY", RSet(Format(ChukanCalcDateFromStr.Year, "##"), 2))

                        End If

                        Report.Text("WA-B000-000-C-ZMM", RSet(Format(ChukanCalcDateFromStr.Month, "##"), 2))
                        Report.Text("WA-B000-000-C-ZDD", RSet(Format(ChukanCalcDateFromStr.Day, "##"), 2))
                    End If

                    If Not IsDBNull(.Item("ChukanCalcDateTo")) Then
                        Dim ChukanCalcDateToStr As JapaneseEra
                        ChukanCalcDateToStr = dateUtil.ToJapaneseEra(CDate(.Item("ChukanCalcDateTo")))

                        If Not IsNothing(ChukanCalcDateToStr) Then
                            Report.Text("WA-B000-000-C-IG-MEI", ChukanCalcDateToStr.Era)
                        End If

                        If ChukanCalcDateToStr.Year = 1 Then
                            Report.Text("WA-B000-000-C-IYY", "元")
                        Else
                            Report.Text("WA-B000-000-C-IYY", RSet(Format(ChukanCalcDateToStr.Year, "##"), 2))

                        End If

                        Report.Text("WA-B000-000-C-IMM", RSet(Format(ChukanCalcDateToStr.Month, "##"), 2))
                        Report.Text("WA-B000-000-C-IDD", RSet(Format(ChukanCalcDateToStr.Day, "##"), 2))
                    End If

                End With
            End If

            ' A ShinkokuKbn of "0" prints 予定 and "1" prints 修正予定. Any other value leaves the field
            ' empty. The field is also left empty when M_HtsBasicInfo has no rows.
            If ds.Tables("M_HtsBasicInfo").Rows.Count > 0 AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" Then
                Report.Text("DEN-SHINKOKU-SHU", "予定")
            ElseIf ds.Tables("M_HtsBasicInfo").Rows.Count > 0 AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" Then
                Report.Text("DEN-SHINKOKU-SHU", "修正予定")
            End If
            ' Builds a Western-calendar date from the fiscal-year start by joining year, month and
            ' day, each formatted by RSetFormat with widths 4, 2 and 2. This runs on every page
            ' with no row checks.
            Report.Text("DEN-SEIREKI-ZGYMD", RSetFormat(CDec(UserContext.Komonsaki.FromJigyoNendo.Year), "####", 4) _
                         & RSetFormat(CDec(UserContext.Komonsaki.FromJigyoNendo.Month), "00", 2) _
                         & RSetFormat(CDec(UserContext.Komonsaki.FromJigyoNendo.Day), "00", 2))
            ' Same construction for the fiscal-year end date.
            Report.Text("DEN-SEIREKI-IGYMD", RSetFormat(CDec(UserContext.Komonsaki.ToJigyoNendo.Year), "####", 4) _
                         & RSetFormat(CDec(UserContext.Komonsaki.ToJigyoNendo.Month), "00", 2) _
                         & RSetFormat(CDec(UserContext.Komonsaki.ToJigyoNendo.Day), "00", 2))


        End Sub

        ''' <summary>
        ''' 出力対象の項目の制御を行います。
        ''' </summary>
        ''' <remarks>項目設定マスタをもとに、印字するかどうか取得する。</remarks>
        Private Sub GetPrintUmu(ByVal CustomInfo As HtsReportDataHolderData, ByVal info As Framework.Report.Engine.OutputInfoItem)
            Dim outKbn As Boolean
            ' The settings for info.FormID are fetched once and kept in printItemResult. Later
            ' pages reuse them without another service call.
            If printItemResult Is Nothing Then
                Dim printItemList As ArrayList = New ArrayList()
                Dim serviceClass As Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW =
                    New Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW()
                printItemList.Add(info.FormID)

                '印字項目設定結果データを取得する
                printItemResult = serviceClass.GetPrintItemSetting(UserContext, printItemList)
            End If

            '出力区分毎に印字有無を判断する
            Select Case info.ReportSyurui
                Case ReportSyurui.提出用
                    outKbn = True
                Case ReportSyurui.控えバック扱い
                    outKbn = True
                Case ReportSyurui.デザインサンプル
                    outKbn = True
                Case ReportSyurui.提出用写
                    outKbn = True
                Case ReportSyurui.控
                    outKbn = False
                Case ReportSyurui.事務所用控
                    outKbn = False
            End Select

            ' Without customize data, or when its PrintKbn is off, both tax accountant outputs are
            ' forced on. Otherwise the cached settings decide, keyed by ClassName and item name,
            ' with outKbn as the default.
            If CustomInfo Is Nothing OrElse Not (CustomInfo.PrintKbn) Then
                PrintKanyoZeirishiName = True
                PrintKanyoZeirishiTel = True
            Else
                PrintKanyoZeirishiName = printItemResult.PrintUmu(ClassName, "KanyoZeirishi", outKbn)
                PrintKanyoZeirishiTel = printItemResult.PrintUmu(ClassName, "KanyoZeirishiTel", outKbn)
            End If
        End Sub

    End Class
End Namespace

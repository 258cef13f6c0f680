' Renders one tax form page per row of the prefecture table M_HtsYoteiDofuken by writing text into
' named fields of a report engine. OutputEdit loads the supporting tables into fields, picks a
' form name, then for each row opens the form, calls EditDataSet and PositionSetting, and closes
' it. EditDataSet calls GetPrintUmu first, then reads the row selected by currentPage plus the
' first rows of the basic, client and local-basic tables. For each value it chooses between the
' row's own override and master data, formats it, and in non-e-Tax mode picks normal or reduced
' field variants by Shift_JIS byte length. State shared between the methods lives in instance
' fields: currentPage, addressOutputKbn, the three print flags, printItemResult and the merged
' lookup tables.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' The class hooks into the report pipeline through HtsEditBase by overriding OutputEdit, the
    ''' page loop, and EditDataSet, the field filling. The private fields below carry state from
    ''' OutputEdit and GetPrintUmu into EditDataSet for the page being drawn, so they are only
    ''' meaningful while OutputEdit is running.
    ''' </summary>
    <ClassVersion("11.4.1")> _
    Public Class HtsYoteiDofukenEdit
        Inherits HtsEditBase

#Region "定数定義"
        ''' <summary>クラス名</summary>
        Private Const ClassName As String = "HtsYoteiDofukenEdit"
        ''' <summary>EL税目コード</summary>
        Private Const ZeimokuKbn As String = "102"
#End Region

        ''' <summary>現在のページ数</summary>
        Private currentPage As Integer = 0
        ''' <summary>所在地住所会計事務所用出力区分</summary>
        Private addressOutputKbn As Boolean = False
        ''' <summary>関与税理士名印字するかどうか</summary>
        Private printKanyoZeirishiName As Boolean = True
        ''' <summary>関与税理士電話印字するかどうか</summary>
        Private printKanyoZeirishiTel As Boolean = True
        ''' <summary>事務所名印字するかどうか</summary>
        Private printJimushoName As Boolean = True

#Region "フィールド"
        ''' <summary>計理担当者Data</summary>
        Private tblCmmKomonsakiKeiriTantosha As New CmmKomonsakiKeiriTantoshaData
        ''' <summary>印字処理設定結果保持用</summary>
        Private printItemResult As PrintItemSettingResultData = Nothing
        'H28応対
        '改正に向けての上書き
        Private htsjigyosho As New HtsJigyoshoInfoData
        ''' <summary>
        ''' Filled only when the run is in e-Tax mode. EditDataSet reads it in the
        ''' submission-destination lookup for the current prefecture code, and OutputEdit disposes
        ''' it after the last page.
        ''' </summary>
        Private seimokuData As New DssELtaxNozeishaZeimokuInfoData
        ''' <summary>
        ''' Paired with seimokuData in the same lookup and merged in the same e-Tax branch of
        ''' OutputEdit. Outside e-Tax mode both stay empty and are never read.
        ''' </summary>
        Private kanriData As New DssELtaxZeimuJimushoData
#End Region

        ''' <summary>
        ''' Produces one form page per row of M_HtsYoteiDofuken. Before calling EditDataSet, each
        ''' iteration stores the row index in currentPage, which EditDataSet uses to read the
        ''' matching row, so that assignment must stay ahead of the call. The per-page order is
        ''' FormOpen, LayerSet, EditDataSet, PositionSetting, FormClose, because fields can only be
        ''' written while a form is open. A Pap05Exception from inside is rethrown wrapped in
        ''' Pap05DBException with a fixed message. Any other exception type passes through unchanged
        ''' and skips the Dispose calls at the end.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            ' One Try covers both the data loading and the whole page loop, so a Pap05Exception
            ' raised in either part is wrapped the same way.
            Try
                'データの取得
                Dim ds As DataSet = info.Data

                'DBなしの場合0件となるので1件にする
                If ds.Tables("M_HtsYoteiDofuken").Rows.Count = 0 Then
                    ' With no stored prefecture rows, a single placeholder row is built so that
                    ' the loop below still runs once and one form with the header and master data
                    ' is printed. For example, zero rows become one row and produce one page.
                    Dim tblDefault As New HtsYoteiDofukenData
                    Dim dr As HtsYoteiDofukenData.M_HtsYoteiDofukenRow
                    dr = tblDefault.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
                    ' Only the office and internal identifiers and the prefecture code are set.
                    ' Every other column stays unset and reaches the form through the NullReplace
                    ' helpers in EditDataSet.
                    dr.JimushoID = UserContext.JimushoID
                    dr.NaibuID = UserContext.Komonsaki.NaibuID
                    dr.TodofukenCode = String.Empty
                    tblDefault.M_HtsYoteiDofuken.AddM_HtsYoteiDofukenRow(dr)
                    ' Merge adds the placeholder into info.Data itself, not a copy. EditDataSet
                    ' therefore sees it through the same dataset, and it remains in info.Data
                    ' after this call.
                    ds.Merge(tblDefault.M_HtsYoteiDofuken)
                End If

                ' The accounting-contact table is copied into a field because EditDataSet uses its
                ' first row as the fallback accounting contact name and furigana when the
                ' prefecture row does not override them.
                tblCmmKomonsakiKeiriTantosha.Merge(ds.Tables("M_CmmKomonsakiKeiriTantosha"))
                'H28応対
                '改正に向けての上書き
                htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
                ' The e-Tax lookup tables are merged only in e-Tax mode, and EditDataSet reads
                ' them only under the same condition. The two places must keep the same test, or
                ' the lookup would run against empty tables.
                If ReportCommonInfo.Instance.Etax Then
                    seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
                    kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
                End If

                ' Holds the form name passed to FormOpen. It is reassigned on every iteration
                ' before use.
                Dim form As String = String.Empty

                ' The bound is read after the placeholder merge, so the loop runs at least once.
                ' Every page shares the same info and dataset; only currentPage changes between
                ' iterations.
                For cnt As Integer = 0 To ds.Tables("M_HtsYoteiDofuken").Rows.Count - 1
                    ' currentPage is the only hand-off of the page index to EditDataSet, which has
                    ' no index parameter. EditDataSet also reads KanyoZeirishiTelKbn through it in
                    ' the client section.
                    Me.currentPage = cnt

                    ' The form choice depends only on the mode, the client's fiscal-year start and
                    ' the report type, none of which change inside the loop. All pages of one call
                    ' therefore use the same form.
                    If Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
                        ' In e-Tax mode, fiscal years starting on or after the fixed cutoff date
                        ' use the same layout name as the default non-e-Tax output; earlier years
                        ' use a separate layout name.
                        If DateValue("2021/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            form = "HTCY6300_4"
                        Else
                            form = "HTCY6300_200"
                        End If
                    Else
                        'スキャン対応
                        Select Case info.ReportSyurui
                            ' Outside e-Tax mode, only the TeishutsuYouJitumu report type gets its
                            ' own form name. Every other report type falls to the default layout.
                            Case ReportSyurui.TeishutsuYouJitumu
                                form = "HTCY6301"
                            Case Else
                                form = "HTCY6300_4"
                        End Select
                    End If

                    ' Opens the chosen layout for this page. Every Report.Text call in EditDataSet
                    ' writes into this open form.
                    Report.FormOpen(form, False)
                    ' The four layers are set before any field is written, so EditDataSet's text
                    ' lands on a form whose layers are already chosen.
                    Report.LayerSet("A,B,C,D")
                    ' EditDataSet fills the fields first, and the base class's PositionSetting
                    ' runs afterwards on the filled form.
                    EditDataSet(Report, info)
                    PositionSetting(Report, info)

                    Try
                        ' Closes the page before the next row opens its own form. An exception
                        ' here leaves the loop and reaches the outer handler.
                        Report.FormClose()
                    Catch ex As Exception
                        Throw ex
                    End Try

                Next

            Catch ex As Pap05Exception
                ' Only Pap05Exception is caught. It is wrapped with a fixed Japanese message and
                ' the original exception as the inner exception.
                Throw New Pap05DBException("帳票出力処理時にエラーが発生しました。", ex)
            End Try

            ' Reached only when no exception left the Try. It releases the e-Tax lookup tables
            ' after the last page has been closed.
            seimokuData.Dispose()
            kanriData.Dispose()

        End Sub

        ''' <summary>
        ''' Fills all text fields of the page for row currentPage. Header values come from that row,
        ''' while capital, address, phone and fiscal-period data come from the first rows of
        ''' M_HtsBasicInfo, M_CmmKomonsakiInfo and M_HtsChihoBasicInfo, which are the same for every
        ''' page. Many items come in pairs: a Boolean Kbn column on the prefecture row decides
        ''' whether the row's own value or the client master value is printed. Field variants ending
        ''' in -2, -3 or -S are picked by Shift_JIS byte length outside e-Tax mode. e-Tax mode also
        ''' writes DEN- fields used for the electronic output.
        ''' </summary>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Dim ds As DataSet = info.Data

            '事前データの作成
            Dim K70buntairitu As Boolean = False

            ' du is created only after the table checks below succeed. It is then used for every
            ' era conversion in this method.
            Dim du As DateUtil 'DateUtil
            Dim edate As JapaneseEra = Nothing
            ' byteCount ends up as the longer of the head- and branch-office addresses in
            ' Shift_JIS bytes. byteMod is its size class, "0", "1" or "2", which picks the address
            ' field variant outside e-Tax mode.
            Dim byteCount As Integer = 0  '文字バイト数要素
            Dim byteMod As String = ""  '文字バイト数計算結果

            ' Shift_JIS stores half-width characters in one byte and full-width characters in two,
            ' so every width limit in this method counts bytes, not characters. For example, ten
            ' kanji measure 20 bytes.
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS") 'ターゲットのエンコーディング取得

            ' rpt_data carries the customize-dialog settings. When info.Customize is Nothing it
            ' stays Nothing, which GetPrintUmu treats as "print everything" and the
            ' submission-date block below skips.
            Dim rpt_data As HtsReportDataHolderData
            If Not IsNothing(info.Customize) Then
                rpt_data = CType(info.Customize, HtsReportDataHolderData)
            End If

            '印字するかしないか判定処理（要らん項目非印字）
            GetPrintUmu(rpt_data, info)

            If Not IsDBNull(ds.Tables("M_HtsYoteiDofuken")) Then

                If IsDBNull(ds.Tables("M_HtsBasicInfo")) Then Exit Sub
                If IsDBNull(ds.Tables("M_CmmKomonsakiInfo")) Then Exit Sub
                If IsDBNull(ds.Tables("M_HtsChihoBasicInfo")) Then Exit Sub
                ' The conditions are joined with AndAlso, so the method leaves here only when all
                ' four tables are empty at the same time.
                If ds.Tables("M_HtsYoteiDofuken").Rows.Count < 1 AndAlso ds.Tables("M_HtsBasicInfo").Rows.Count < 1 AndAlso ds.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 AndAlso ds.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 Then Exit Sub

                '所在地住所支店用
                If 0 < ds.Tables("M_HtsChihoBasicInfo").Rows.Count Then

                    ' The flag comes from the first local-basic row, so it is the same for every
                    ' page. addressOutputKbn is only ever set to True in this class, so once set
                    ' it stays True for the instance.
                    If NullReplace.NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("AddressOutputKbn")) Then

                        addressOutputKbn = True

                    End If
                End If

                ' DateUtil turns a Gregorian date into an era name plus era year, month and day.
                ' The date blocks below print those parts into separate fields.
                du = New DateUtil()

                ' This block formats everything that belongs to the current prefecture row. The
                ' basic-info and client-info blocks after it run independently of it.
                If 0 < ds.Tables("M_HtsYoteiDofuken").Rows.Count Then

                    ' Inside this With block, every bare .Item call reads the row for this page,
                    ' selected by the index OutputEdit stored.
                    With ds.Tables("M_HtsYoteiDofuken").Rows(currentPage)

                        ' Both addresses are measured and the larger count is kept, so the head-
                        ' and branch-office addresses share one size class. For example, a
                        ' 20-kanji branch address (40 bytes) and a 25-kanji head-office address
                        ' (50 bytes) give 50.
                        byteCount = enc.GetByteCount(NullReplace.NStr(.Item("SheitenAddress")))

                        If byteCount < enc.GetByteCount(NullReplace.NStr(.Item("HontenAddress"))) Then
                            byteCount = enc.GetByteCount(NullReplace.NStr(.Item("HontenAddress")))
                        End If

                        ' The classes are 44 bytes or less, 45 to 53, and 54 or more. For example,
                        ' 22 kanji (44 bytes) give "0", 23 kanji (46 bytes) give "1" and 27 kanji
                        ' (54 bytes) give "2". The three cases cover every integer, so byteMod is
                        ' always set.
                        Select Case byteCount
                            Case Is <= 44
                                byteMod = "0"   '44字以下の場合
                            Case 45 To 53
                                byteMod = "1"   '45字以上53字以下の場合
                            Case Is >= 54
                                byteMod = "2"   '54字以上の場合
                        End Select

                        '所在地一致判定
                        If NullReplace.NStr(.Item("HontenAddressJigyosyoRendo")).Trim = NullReplace.NStr(.Item("SheitenAddressJigyosyoRendo")).Trim Then
                            '本所と支所の所在地が一致の場合、支所の所在地を印字しない
                            K70buntairitu = True
                        Else
                            '本所と支所の所在地が不一致の場合、支所の所在地を印字する
                            K70buntairitu = False
                        End If

                        '-----------------------------------------------------------------------------
                        ' 1段目
                        '-----------------------------------------------------------------------------

                        Dim strD070000ZSEIRIBAN As String = NullReplace.NStr(.Item("SeiriNumber"))
                        ' K70buntairitu, set just above, is True when the trimmed linked head- and
                        ' branch-office addresses are equal. It later suppresses the branch
                        ' address, the head-office label and, under output setting "2", the
                        ' representative and accounting names. The reference numbers that follow
                        ' are printed as stored, without formatting.
                        Report.Text("WA-D070-000-Z-SEIRI-BAN", strD070000ZSEIRIBAN) '整理番号

                        Dim strD070000ZZIMUSYO As String = NullReplace.NStr(.Item("JimushoNumber"))
                        Report.Text("WA-D070-000-Z-ZIMUSYO", strD070000ZZIMUSYO) '事務所

                        Dim strD070000ZHOZIN As String = NullReplace.NStr(.Item("HojinNumber"))
                        Report.Text("WA-D070-000-Z-HOZIN-BAN", strD070000ZHOZIN) '法人番号

                        Dim strD070000ZSHikoku As String = NullReplace.NStr(.Item("ShinokuKbn"))
                        Report.Text("WA-D070-000-Z-SHINKOKU", strD070000ZSHikoku) '申告区分

                        ' The submission date is printed only when dialog data exists and its year
                        ' is filled in; otherwise the four date fields stay empty.
                        If Not rpt_data Is Nothing Then
                            If Not rpt_data.TeishutsuYear.Equals("") Then

                                '提出年月日の取得
                                Dim strTGYOYMD As String
                                If Not String.IsNullOrEmpty(rpt_data.TeishutsuEra) Then
                                    strTGYOYMD = rpt_data.TeishutsuEra
                                Else
                                    ' When the dialog gives no era name, the default era from
                                    ' HtsReportCommon is printed instead.
                                    strTGYOYMD = HtsReportCommon.GetDefaultTeishutsuEra()
                                End If
                                Report.Text("WA-D000-000-TG-MEI", strTGYOYMD)
                                '年
                                Report.Text("WA-D000-000-TYY", If(rpt_data.TeishutsuYear = 1, "元", HtsReportCommon.NRSetFormat(rpt_data.TeishutsuYear, "##", 2, False)))

                                '月日
                                Report.Text("WA-D000-000-TMM", NullReplace.NInt(rpt_data.TeishutsuMonth).ToString("##"))
                                ' Month and day use the "##" format, so 4 prints as "4" and 0
                                ' prints as nothing. The year line above prints "元" for era year 1
                                ' instead of the number.
                                Report.Text("WA-D000-000-TDD", NullReplace.NInt(rpt_data.TeishutsuDay).ToString("##"))

                            End If
                        End If

                        ' The submission destination name is printed as stored in both modes.
                        Dim strD070000ZEIMEI As String = NullReplace.NStr(.Item("TeishutsuKenzeiName")) '提出先名
                        Report.Text("WA-D070-000-ZEI-MEI", strD070000ZEIMEI) '提出先名

                        'e-Tax対応
                        If ReportCommonInfo.Instance.Etax Then
                            ' Looks up e-Tax submission destinations for this row's prefecture
                            ' code under the tax item code ZeimokuKbn, using the tables merged in
                            ' OutputEdit.
                            Dim tmpTeishutsuDt As DataSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, NullReplace.NStr(.Item("TodofukenCode")))
                            'e-Tax用の提出先設定（地方公共団体(都道府県一覧)）
                            If NullReplace.NStr(.Item("EltaxChihoKokyoCode")) = "" AndAlso tmpTeishutsuDt.Tables(0).Rows.Count = 1 Then
                                ' The code is filled in only when the row has none and the lookup
                                ' found exactly one candidate. The value is written back into the
                                ' dataset row, so it stays in info.Data. With zero or several
                                ' candidates the column keeps its prior value.
                                .Item("EltaxChihoKokyoCode") = tmpTeishutsuDt.Tables(0).Rows(0).Item("Code")
                            End If

                            'e-Tax用の提出先設定（税務署等(所一覧)）
                            If NullReplace.NStr(.Item("EltaxZeimuJimushoCode")) = "" AndAlso tmpTeishutsuDt.Tables(0).Rows.Count = 1 Then
                                ' The office code comes from the NarrowCode column of the same
                                ' single candidate row, under the same empty-and-unique rule.
                                .Item("EltaxZeimuJimushoCode") = tmpTeishutsuDt.Tables(0).Rows(0).Item("NarrowCode")
                            End If
                        End If

                        '地方公共団体_都道府県名、税務署等_所名 （紙以外で使用）
                        Report.Text("EltaxChihoKokyoCode", NullReplace.NStr(.Item("EltaxChihoKokyoCode"))) '提出先
                        ' Both code fields are written in every mode. Outside e-Tax mode they
                        ' print whatever the row already holds, because the fill-in above runs
                        ' only in e-Tax mode.
                        Report.Text("EltaxZeimuJimushoCode", NullReplace.NStr(.Item("EltaxZeimuJimushoCode"))) '提出先

                        'e-Tax対応xml出力用項目
                        If ReportCommonInfo.Instance.Etax Then
                            ' These fields feed the electronic output and are written only in
                            ' e-Tax mode.
                            Report.Text("DEN-ZEI-TODOFUKEN-CD", NullReplace.NStr(.Item("TodofukenCode"))) '都道府県コード
                            Report.Text("DEN-ZEI-TODOFUKEN-NM", NullReplace.NStr(.Item("TodofukenName"))) '都道府県名
                        End If

                        '本社
                        If ReportCommonInfo.Instance.Etax Then

                            ' In e-Tax mode the branch address is written only when it differs
                            ' from the head-office address. Without the branch-output flag it is
                            ' built from office data; with the flag, the row's own branch address
                            ' is used.
                            If Not K70buntairitu Then
                                '本支店連動した住所を取得するため
                                If Not addressOutputKbn Then
                                    ' Picks the first office-info row whose municipality code
                                    ' starts with this row's two-character prefecture code. Its
                                    ' prefecture, municipality and address columns are joined with
                                    ' no separator into one string.
                                    Dim drJigyosho As DataRow = htsjigyosho.M_HtsJigyoshoInfo.AsEnumerable().Where(Function(r) NullReplace.NStr(r.Item("ShichosonCode")).Substring(0, 2) = NullReplace.NStr(.Item("TodofukenCode"))).FirstOrDefault()
                                    Report.Text("WA-C000-001-SYOZAICHI", NullReplace.NStr(drJigyosho.Item("Todoufuken")) & NullReplace.NStr(drJigyosho.Item("Shichoson")) & NullReplace.NStr(drJigyosho.Item("Address"))) '事務所住所
                                Else
                                    ' With the branch-output flag set, the row's own
                                    ' SheitenAddress goes into the base field. e-Tax mode has no
                                    ' size variants, so byteMod is not consulted here.
                                    Dim strC000001SYOZAICHI As String = NullReplace.NStr(.Item("SheitenAddress")) '事務所住所
                                    Report.Text("WA-C000-001-SYOZAICHI", strC000001SYOZAICHI) '事務所
                                End If
                            End If


                            ' In e-Tax mode the head-office address is written whether or not it
                            ' matches the branch address, always into the base field.
                            Dim strC000000HONSYAADR As String = NullReplace.NStr(.Item("HontenAddress")) '事務所住所
                            Report.Text("WA-C000-000-HONSYA-ADR", strC000000HONSYAADR) '事務所

                        Else
                            '支店
                            '-----------------------------------------------------------------------------
                            If addressOutputKbn Then
                                ' Outside e-Tax mode the branch address is printed only with the
                                ' branch-output flag. It goes into the field variant named by
                                ' byteMod: for example, a 48-byte longest address prints into the
                                ' -2 field.
                                Dim strC000001SYOZAICHI As String = NullReplace.NStr(.Item("SheitenAddress")) '事務所住所
                                Select Case byteMod
                                    Case "0"   '44字以下の場合
                                        Report.Text("WA-C000-001-SYOZAICHI", strC000001SYOZAICHI) '事務所
                                    Case "1"   '45字以上53字以下の場合
                                        Report.Text("WA-C000-001-SYOZAICHI-2", strC000001SYOZAICHI) '事務所
                                    Case "2"   '54字以上の場合
                                        Report.Text("WA-C000-001-SYOZAICHI-3", strC000001SYOZAICHI) '事務所
                                End Select
                            End If

                            If addressOutputKbn AndAlso Not K70buntairitu Then
                                ' The "(本社)" label is printed only when the branch-output flag is
                                ' set and the two addresses differ. It appears alongside the
                                ' head-office address written below under the same condition.
                                Report.Text("WR-HONSYA", "(本社)") '本社
                            End If

                            '本社
                            '-----------------------------------------------------------------------------
                            If addressOutputKbn AndAlso Not K70buntairitu Then
                                ' The head-office address uses the same byteMod class as the
                                ' branch address above, so both lines are printed in the same
                                ' size.
                                Dim strC000000HONSYAADR As String = NullReplace.NStr(.Item("HontenAddress")) '事務所住所
                                Select Case byteMod
                                    Case "0"   '44字以下の場合
                                        Report.Text("WA-C000-000-HONSYA-ADR", strC000000HONSYAADR) '事務所
                                    Case "1"   '45字以上53字以下の場合
                                        Report.Text("WA-C000-000-HONSYA-ADR-2", strC000000HONSYAADR) '事務所
                                    Case "2"   '54字以上の場合
                                        Report.Text("WA-C000-000-HONSYA-ADR-3", strC000000HONSYAADR) '事務所
                                End Select
                            End If

                        End If
                        '-----------------------------------------------------------------------------

                        '電話番号
                        Dim TelKbn As Boolean = NullReplace.NBool(.Item("NozeichiTelKbn"))
                        ' The three phone parts are chosen together from one source, so a number
                        ' is never mixed from the row's own parts and the linked office parts.
                        Dim Shigai As String  '市外局番
                        Dim Shinai As String  '市内局番
                        Dim Bango As String   '番号
                        ' TelKbn True takes the row's own phone parts; False takes the parts
                        ' linked from the office data.
                        If TelKbn Then
                            Shigai = NullReplace.NStr(.Item("NozeichiTelShigai"))
                            Shinai = NullReplace.NStr(.Item("NozeichiTelShinai"))
                            Bango = NullReplace.NStr(.Item("NozeichiTelBango"))
                        Else
                            Shigai = NullReplace.NStr(.Item("NozeichiTelShigaiRendo")) '納税地電話番号_事務所_市外局番
                            Shinai = NullReplace.NStr(.Item("NozeichiTelShinaiRendo")) '納税地電話番号_事務所_市内局番
                            Bango = NullReplace.NStr(.Item("NozeichiTelBangoRendo")) '納税地電話番号_事務所_番号
                        End If

                        '本社
                        If ReportCommonInfo.Instance.Etax Then
                            '納税地（電話番号）
                            If Not K70buntairitu Then
                                '本支店連動した電話番号を取得するため
                                If Not addressOutputKbn Then
                                    ' Same prefecture-code lookup as for the address, here taking
                                    ' the Tel column of the first matching office-info row as the
                                    ' whole phone number.
                                    Dim drJigyosho As DataRow = htsjigyosho.M_HtsJigyoshoInfo.AsEnumerable().Where(Function(r) NullReplace.NStr(r.Item("ShichosonCode")).Substring(0, 2) = NullReplace.NStr(.Item("TodofukenCode"))).FirstOrDefault()
                                    Report.Text("WR-TEL-02", NullReplace.NStr(drJigyosho.Item("Tel"))) '事務所電話番号
                                Else
                                    ' The parts are joined with hyphens. For example, "AA", "BBBB"
                                    ' and "CCCC" give "AA-BBBB-CCCC"; three empty parts give "--".
                                    Report.Text("WR-TEL-02", Shigai & "-" & Shinai & "-" & Bango) '本社
                                End If
                            End If
                        Else
                            '本社納税地（電話番号）
                            If addressOutputKbn Then
                                ' Outside e-Tax mode the joined phone number is printed only with
                                ' the branch-output flag, and the address-match result is not
                                ' consulted.
                                Report.Text("WR-TEL-02", Shigai & "-" & Shinai & "-" & Bango) '本社
                            End If
                        End If

                        '法人ﾌﾘｶﾞﾅ
                        Dim strBOOOOOOOHHOJINFURIGANA As String
                        ' Corporate furigana comes from the row when HojinFuriganaKbn is set;
                        ' otherwise it comes from the client master.
                        Dim HojinFuriganaKbn As Boolean = NullReplace.NBool(.Item("HojinFuriganaKbn"))
                        If HojinFuriganaKbn Then
                            ' StrConv with Wide Or Hiragana widens narrow characters and turns
                            ' katakana into hiragana, so furigana entered in half-width katakana
                            ' prints as full-width hiragana.
                            strBOOOOOOOHHOJINFURIGANA = StrConv(NullReplace.NStr(.Item("HojinFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, Nothing) '法人ﾌﾘｶﾞﾅ
                        Else
                            ' The fallback reads the first client-master row, so every page
                            ' without an override shows the same furigana.
                            strBOOOOOOOHHOJINFURIGANA = StrConv(NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiNameFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, Nothing) '法人ﾌﾘｶﾞﾅ
                        End If
                        Report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", strBOOOOOOOHHOJINFURIGANA) '法人ﾌﾘｶﾞﾅ

                        '法人名称
                        Dim strBOOOOOOOHHOJINMEI As String
                        ' Corporate name follows the same override rule: the row value when
                        ' HojinNameKbn is set, otherwise the client-master name.
                        Dim HojinNameKbn As Boolean = NullReplace.NBool(.Item("HojinNameKbn"))
                        If HojinNameKbn Then
                            strBOOOOOOOHHOJINMEI = NullReplace.NStr(.Item("HojinName")) '法人名称
                        Else
                            strBOOOOOOOHHOJINMEI = NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName")) '法人名称
                        End If
                        Report.Text("WA-B000-000-H-MEI", strBOOOOOOOHHOJINMEI) '法人名称

                        '代表ﾌﾘｶﾞﾅ
                        Dim DaihyoshaFuriganaKbn As Boolean = NullReplace.NBool(.Item("DaihyoshaFuriganaKbn"))

                        ' The representative furigana gets the same wide-hiragana conversion. No
                        ' output setting below ever clears it.
                        Dim strDaihyoshaFurigana As String
                        If DaihyoshaFuriganaKbn Then
                            strDaihyoshaFurigana = StrConv(NullReplace.NStr(.Item("DaihyoshaFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, Nothing)
                        Else
                            strDaihyoshaFurigana = StrConv(NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaNameFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, Nothing)
                        End If

                        '代表名称
                        Dim strBOOOOOOOHHOJINMEIDaihyosha As String
                        ' The representative name is chosen as the row value or the master value.
                        ' Outside e-Tax mode it may then be blanked by the output setting below.
                        Dim DaihyoshaNameKbn As Boolean = NullReplace.NBool(.Item("DaihyoshaNameKbn"))
                        If DaihyoshaNameKbn Then
                            strBOOOOOOOHHOJINMEIDaihyosha = NullReplace.NStr(.Item("DaihyoshaName"))
                        Else
                            strBOOOOOOOHHOJINMEIDaihyosha = NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaName"))
                        End If

                        ' The empty Then branch means the output setting applies only outside
                        ' e-Tax mode. In e-Tax mode the name is printed as chosen.
                        If ReportCommonInfo.Instance.Etax Then
                        Else
                            ' Setting "2" blanks the name only when the two addresses match.
                            ' Setting "0" always blanks it. Setting "1" and any other value keep
                            ' it.
                            Select Case NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("DaihyoshaNameOutputKbn")) '代表者印字区分
                                Case "2" '本支店連動
                                    If K70buntairitu Then
                                        strBOOOOOOOHHOJINMEIDaihyosha = ""
                                    End If
                                Case "1" '印字する(ﾌﾘｶﾞﾅのみは非対応)
                                Case "0" '印字しない
                                    strBOOOOOOOHHOJINMEIDaihyosha = ""
                            End Select
                        End If

                        If ReportCommonInfo.Instance.Etax Then
                            Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", strDaihyoshaFurigana) '代表ﾌﾘｶﾞﾅ
                            Report.Text("WA-B000-000-DC-SHIMEI", strBOOOOOOOHHOJINMEIDaihyosha) '代表者名、計理担当者名（紙面で使用）
                        Else
                            ' Both fields share one size test: the normal pair is used only when
                            ' the furigana is at most 36 bytes and the name at most 18 bytes. For
                            ' example, a 9-kanji name (18 bytes) stays normal, while a 10-kanji
                            ' name (20 bytes) sends both fields to their -S variants.
                            If enc.GetByteCount(RTrim(strDaihyoshaFurigana)) <= 36 AndAlso enc.GetByteCount(RTrim(strBOOOOOOOHHOJINMEIDaihyosha)) <= 18 Then
                                Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", strDaihyoshaFurigana) '代表ﾌﾘｶﾞﾅ
                            Else
                                '縮小印字
                                Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", strDaihyoshaFurigana) '代表ﾌﾘｶﾞﾅ
                            End If

                            ' A blanked name is skipped entirely. The furigana above is still
                            ' printed, because setting "2" or "0" does not clear it.
                            If strBOOOOOOOHHOJINMEIDaihyosha <> "" Then
                                If enc.GetByteCount(RTrim(strDaihyoshaFurigana)) <= 36 AndAlso enc.GetByteCount(RTrim(strBOOOOOOOHHOJINMEIDaihyosha)) <= 18 Then
                                    Report.Text("WA-B000-000-DC-SHIMEI", strBOOOOOOOHHOJINMEIDaihyosha) '代表者名、計理担当者名（紙面で使用）
                                Else
                                    '縮小印字
                                    Report.Text("WA-B000-000-DC-SHIMEI-S", strBOOOOOOOHHOJINMEIDaihyosha) '代表者名、計理担当者名（紙面で使用）
                                End If
                            End If
                        End If

                        '計理担当者ﾌﾘｶﾞﾅ
                        Dim KeiriSekininshaFuriganaKbn As Boolean = NullReplace.NBool(.Item("KeiriSekininshaFuriganaKbn"))
                        ' The accounting furigana comes from the row when its Kbn is set.
                        ' Otherwise it comes from the first row of the accounting-contact table
                        ' merged in OutputEdit, and stays empty when that table has no rows.
                        Dim strKeiriSekininshaFurigana = String.Empty
                        If KeiriSekininshaFuriganaKbn Then
                            strKeiriSekininshaFurigana = StrConv(NullReplace.NStr(.Item("KeiriSekininshaFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, Nothing)
                        Else
                            ' The row-count check avoids indexing an empty accounting-contact
                            ' table. With no contacts, the furigana stays String.Empty.
                            If 0 < tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count Then
                                strKeiriSekininshaFurigana = StrConv(tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana, VbStrConv.Wide Or VbStrConv.Hiragana, Nothing)
                            End If
                        End If

                        ' The accounting name follows the same override-or-first-contact rule as
                        ' its furigana, and is also empty when the contact table has no rows.
                        Dim KeiriSekininshaNameKbn As Boolean = NullReplace.NBool(.Item("KeiriSekininshaNameKbn"))
                        Dim strKeiriSekininshaName = String.Empty
                        '計理担当者名
                        If KeiriSekininshaNameKbn Then
                            strKeiriSekininshaName = NullReplace.NStr(.Item("KeiriSekininshaName"))
                        Else
                            If 0 < tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count Then
                                strKeiriSekininshaName = tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
                            End If
                        End If

                        ' As with the representative, the output setting applies only outside
                        ' e-Tax mode and clears only the name, never the furigana.
                        If ReportCommonInfo.Instance.Etax Then
                        Else
                            Select Case NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KeiriSekininshaOutputKbn")) '計理責任者印字区分
                                Case "2" '本支店連動
                                    If K70buntairitu Then
                                        strKeiriSekininshaName = ""
                                    End If
                                Case "1" '印字する(ﾌﾘｶﾞﾅのみは非対応)
                                Case "0" '印字しない
                                    strKeiriSekininshaName = ""
                            End Select
                        End If

                        ' In e-Tax mode both accounting fields are written even when empty, with
                        ' no size variants.
                        If ReportCommonInfo.Instance.Etax Then
                            Report.Text("KeiriSekininshaFurigana", strKeiriSekininshaFurigana) '計理担当者ﾌﾘｶﾞﾅ
                            Report.Text("WA-B000-000-C-KEIRI", strKeiriSekininshaName) '計理担当者氏名
                        Else
                            ' Outside e-Tax mode each accounting field is written only when
                            ' non-empty. Both use the same 36/18-byte test as the representative,
                            ' so furigana and name always switch to -S together.
                            If strKeiriSekininshaFurigana <> "" Then
                                If enc.GetByteCount(RTrim(strKeiriSekininshaFurigana)) <= 36 AndAlso enc.GetByteCount(RTrim(strKeiriSekininshaName)) <= 18 Then
                                    Report.Text("KeiriSekininshaFurigana", strKeiriSekininshaFurigana) '計理担当者ﾌﾘｶﾞﾅ
                                Else
                                    Report.Text("KeiriSekininshaFurigana-S", strKeiriSekininshaFurigana) '計理担当者ﾌﾘｶﾞﾅ
                                End If
                            End If

                            If strKeiriSekininshaName <> "" Then
                                If enc.GetByteCount(RTrim(strKeiriSekininshaFurigana)) <= 36 AndAlso enc.GetByteCount(RTrim(strKeiriSekininshaName)) <= 18 Then
                                    Report.Text("WA-B000-000-C-KEIRI", strKeiriSekininshaName) '計理担当者氏名
                                Else
                                    Report.Text("WA-B000-000-C-KEIRI-S", strKeiriSekininshaName) '計理担当者氏名
                                End If
                            End If
                        End If

                        '事業の種類
                        Dim strBOOOOOO000GYOSYU As String
                        ' Business type is the row value when JigyoShumokuKbn is set; otherwise it
                        ' comes from the client master.
                        Dim JigyoShumokuKbn As Boolean = NullReplace.NBool(.Item("JigyoShumokuKbn"))
                        If JigyoShumokuKbn Then
                            strBOOOOOO000GYOSYU = NullReplace.NStr(.Item("JigyoShumoku"))
                        Else
                            strBOOOOOO000GYOSYU = NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("JigyoShumoku"))
                        End If
                        Report.Text("WA-B000-000-GYOSYU", strBOOOOOO000GYOSYU)

                        '帳票種類によって印字するものが異なる
                        Dim strYouto As String = ""
                        ' Maps the report type to the usage caption. TeishutsuYouJitumu,
                        ' JimushoYou and any unlisted type leave the caption empty, and the check
                        ' below then prints nothing.
                        Select Case info.ReportSyurui
                            Case ReportSyurui.TeishutsuYou
                                strYouto = "提出用"
                            Case ReportSyurui.TeishutsuYouJitumu
                                strYouto = ""
                            Case ReportSyurui.TeishutsuYouUtsushi
                                strYouto = "提出用写"
                            Case ReportSyurui.Hikae
                                strYouto = "控用"
                            Case ReportSyurui.Jimusho
                                strYouto = "事務所控用"
                        End Select
                        If Not strYouto.Equals("") Then
                            Report.Text("WR-YOUTO", strYouto)
                        End If

                        '----------------------------------------------------------
                        ' 2段目
                        '----------------------------------------------------------
                        '事業税額
                        If 0 <= NullReplace.NDec(.Item("JigyoZeigaku")) Then
                            ' Every amount below follows the same pattern. A value of zero or more
                            ' is right-aligned through the mask at width 13; a negative value
                            ' prints as "△" followed by its magnitude's plain ToString, with no
                            ' mask or padding. For example, -1500 prints as "△1500".
                            Dim strD070000JIGYOZEIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("JigyoZeigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-17", strD070000JIGYOZEIGAKU) '事業税額
                        Else
                            ' The negation turns the value positive before ToString, so the output
                            ' never contains a minus sign, only the leading "△".
                            Dim strD070000JIGYOZEIGAKU As String = "△" & (NullReplace.NDec(.Item("JigyoZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-17", strD070000JIGYOZEIGAKU) '事業税額
                        End If

                        '所得割額
                        If 0 <= NullReplace.NDec(.Item("ShotokuWarigaku")) Then
                            Dim strD070000SHOTOKUWARIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShotokuWarigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-18", strD070000SHOTOKUWARIGAKU) '所得割額
                        Else
                            Dim strD070000SHOTOKUWARIGAKU As String = "△" & (NullReplace.NDec(.Item("ShotokuWarigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-18", strD070000SHOTOKUWARIGAKU) '所得割額
                        End If

                        '付加価値額割額
                        If 0 <= NullReplace.NDec(.Item("FukakachiWarigaku")) Then
                            Dim strD070000FUKAKACHIWARIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("FukakachiWarigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-19", strD070000FUKAKACHIWARIGAKU) '付加価値額割額
                        Else
                            Dim strD070000FUKAKACHIWARIGAKU As String = "△" & (NullReplace.NDec(.Item("FukakachiWarigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-19", strD070000FUKAKACHIWARIGAKU) '付加価値額割額
                        End If

                        '資本割額
                        If 0 <= NullReplace.NDec(.Item("ShihonWarigaku")) Then
                            Dim strD070000SHIHONWARIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShihonWarigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-20", strD070000SHIHONWARIGAKU) '資本割額
                        Else
                            Dim strD070000SHIHONWARIGAKU As String = "△" & (NullReplace.NDec(.Item("ShihonWarigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-20", strD070000SHIHONWARIGAKU) '資本割額
                        End If

                        '収入割額
                        If 0 <= NullReplace.NDec(.Item("ShunyuWarigaku")) Then
                            Dim strD070000SHUNYUWARIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShunyuWarigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-21", strD070000SHUNYUWARIGAKU) '収入割額
                        Else
                            Dim strD070000SHUNYUWARIGAKU As String = "△" & (NullReplace.NDec(.Item("ShunyuWarigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-21", strD070000SHUNYUWARIGAKU) '収入割額
                        End If

                        '前事業年度分の地方法人特別税額
                        If 0 <= NullReplace.NDec(.Item("ZenJigyonendoChihozeiTokubetsu")) Then

                            '前事業年度分の地方法人特別税額
                            Dim strD070000ZENJIGYOTOKUBETSU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZenJigyonendoChihozeiTokubetsu")), "##########00", 13)
                            Report.Text("WA-D070-000-22", strD070000ZENJIGYOTOKUBETSU)
                        Else
                            '前事業年度分の地方法人特別税額
                            Dim strD070000ZENJIGYOTOKUBETSU As String = "△" & (NullReplace.NDec(.Item("ZenJigyonendoChihozeiTokubetsu")) * -1).ToString()
                            Report.Text("WA-D070-000-22", strD070000ZENJIGYOTOKUBETSU)
                        End If

                        '地方法人特別税額
                        If 0 <= NullReplace.NDec(.Item("ChihoHojinzeiTokubetsuzeigaku")) Then
                            Dim strD070000CHIHOTOKUBETSUSEIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ChihoHojinzeiTokubetsuzeigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-23", strD070000CHIHOTOKUBETSUSEIGAKU) '地方法人特別税額
                        Else
                            Dim strD070000CHIHOTOKUBETSUSEIGAKU As String = "△" & (NullReplace.NDec(.Item("ChihoHojinzeiTokubetsuzeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-23", strD070000CHIHOTOKUBETSUSEIGAKU) '地方法人特別税額
                        End If

                        '予定申告納付すべき税額
                        If 0 <= NullReplace.NDec(.Item("YoteiShinkokuZeigaku")) Then
                            Dim strD070000YOTEISHINKOKUZEIGAKU1 As String = Strings.RSetFormat(NullReplace.NDec(.Item("YoteiShinkokuZeigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-24", strD070000YOTEISHINKOKUZEIGAKU1) '予定申告納付すべき税額
                        Else
                            Dim strD070000YOTEISHINKOKUZEIGAKU1 As String = "△" & (NullReplace.NDec(.Item("YoteiShinkokuZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-24", strD070000YOTEISHINKOKUZEIGAKU1) '予定申告納付すべき税額
                        End If

                        '修正事業税額
                        If 0 <= NullReplace.NDec(.Item("ShuseiJigyozeigaku")) Then
                            Dim strD070000ShuseiJigyozeigaku As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShuseiJigyozeigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-25", strD070000ShuseiJigyozeigaku) '修正事業税額
                        Else
                            Dim strD070000ShuseiJigyozeigaku As String = "△" & (NullReplace.NDec(.Item("ShuseiJigyozeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-25", strD070000ShuseiJigyozeigaku) '修正事業税額
                        End If

                        '納付すべき事業税額
                        If 0 <= NullReplace.NDec(.Item("NoufuJigyozeigaku")) Then
                            Dim strD070000NoufuJigyozeigaku As String = Strings.RSetFormat(NullReplace.NDec(.Item("NoufuJigyozeigaku")), "##########00", 13)
                            Report.Text("WA-D070-000-26", strD070000NoufuJigyozeigaku) '納付すべき事業税額
                        Else
                            Dim strD070000NoufuJigyozeigaku As String = "△" & (NullReplace.NDec(.Item("NoufuJigyozeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-26", strD070000NoufuJigyozeigaku) '納付すべき事業税額
                        End If

                        '前年の所得金額の計_賞与該当者に係る所得の金額
                        If 0 <= NullReplace.NDec(.Item("ZennenShotokuTotal")) Then
                            ' This group passes a different digit mask to RSetFormat than the tax
                            ' amounts above. Negative values still bypass the mask and get the
                            ' plain "△" form.
                            Dim strD070000ZEIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShotokuTotal")), "###########0", 13)
                            Report.Text("WA-D070-000-G-GAKU", strD070000ZEIGAKU) '前年の所得金額の計_賞与該当者に係る所得の金額
                        Else
                            Dim strD070000ZEIGAKU As String = "△" & (NullReplace.NDec(.Item("ZennenShotokuTotal")) * -1).ToString()
                            Report.Text("WA-D070-000-G-GAKU", strD070000ZEIGAKU) '前年の所得金額の計_賞与該当者に係る所得の金額
                        End If

                        '「賞与該当者に係る所得金額」_課税標準額
                        If 0 <= NullReplace.NDec(.Item("ShotokuKingakuKazei")) Then
                            Dim strD070000KAZEI281 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShotokuKingakuKazei")), "###########0", 13)
                            Report.Text("WA-D070-000-KAZEI-28", strD070000KAZEI281) '賞与該当者_賞与該当者に係る所得金額_課税標準額
                        Else
                            Dim strD070000KAZEI281 As String = "△" & (NullReplace.NDec(.Item("ShotokuKingakuKazei")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-28", strD070000KAZEI281) '賞与該当者_賞与該当者に係る所得金額_課税標準額
                        End If

                        '「賞与該当者に係る所得金額」_対する税額
                        If 0 <= NullReplace.NDec(.Item("ShotokuKingakuZeigaku")) Then
                            Dim strD070000ZEI281 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShotokuKingakuZeigaku")), "###########0", 13)
                            Report.Text("WA-D070-000-ZEI-28", strD070000ZEI281) '賞与該当者_賞与該当者に係る所得金額_対する税額
                        Else
                            Dim strD070000ZEI281 As String = "△" & (NullReplace.NDec(.Item("ShotokuKingakuZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-ZEI-28", strD070000ZEI281) '賞与該当者_賞与該当者に係る所得金額_対する税額
                        End If

                        '前年の付加価値額割額の計_賞与該当者に係る割額
                        If 0 <= NullReplace.NDec(.Item("ZennenFukakachiwariTotal")) Then
                            ' From here, the previous-year split amounts use an all-"#" mask. Only
                            ' the mask changes; the sign rule is the same.
                            Dim strD070000KAZEI292 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenFukakachiwariTotal")), "############", 13)
                            Report.Text("WA-D070-000-KAZEI-29", strD070000KAZEI292) '賞与該当者_賞与該当者に係る付加価値額の割額
                        Else
                            Dim strD070000KAZEI292 As String = "△" & (NullReplace.NDec(.Item("ZennenFukakachiwariTotal")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-29", strD070000KAZEI292) '賞与該当者_賞与該当者に係る付加価値額の割額
                        End If

                        '「賞与該当者に係る付加価値額の割額」_課税標準額
                        If 0 <= NullReplace.NDec(.Item("ZennenFukakachiwariKazei")) Then
                            Dim strD070000KAZEI302 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenFukakachiwariKazei")), "############", 13)
                            Report.Text("WA-D070-000-KAZEI-30", strD070000KAZEI302) '賞与該当者_賞与該当者に係る付加価値額の割額_課税標準額
                        Else
                            Dim strD070000KAZEI302 As String = "△" & (NullReplace.NDec(.Item("ZennenFukakachiwariKazei")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-30", strD070000KAZEI302) '賞与該当者_賞与該当者に係る付加価値額の割額_課税標準額
                        End If

                        '「賞与該当者に係る付加価値額の割額」_税率
                        If NullReplace.NDec(.Item("ZennenFukakachiwariZeiritsu")) <> 0 Then
                            ' Rates are printed only when non-zero, with four decimals; for
                            ' example, 1.26 prints as "1.2600". A zero rate leaves the field empty
                            ' instead of printing "0.0000".
                            Dim strD070000RITU30 As String = NullReplace.NDec(.Item("ZennenFukakachiwariZeiritsu")).ToString("#0.0000")
                            Report.Text("WA-D070-000-RITU-30", strD070000RITU30) '賞与該当者_賞与該当者に係る付加価値額の割額_税率
                        End If

                        '「賞与該当者に係る付加価値額の割額」_対する税額
                        If 0 <= NullReplace.NDec(.Item("ZennenFukakachiwariZeigaku")) Then
                            Dim strD070000ZEI302 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenFukakachiwariZeigaku")), "############", 13)
                            Report.Text("WA-D070-000-ZEI-30", strD070000ZEI302) '賞与該当者_賞与該当者に係る付加価値額の割額_対する税額
                        Else
                            Dim strD070000ZEI302 As String = "△" & (NullReplace.NDec(.Item("ZennenFukakachiwariZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-ZEI-30", strD070000ZEI302) '賞与該当者_賞与該当者に係る付加価値額の割額_対する税額
                        End If

                        '前年の資本割額の計_賞与該当者に係る割額
                        If 0 <= NullReplace.NDec(.Item("ZennenShihonwariTotal")) Then
                            Dim strD070000KAZEI312 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShihonwariTotal")), "############", 13)
                            Report.Text("WA-D070-000-KAZEI-31", strD070000KAZEI312) '賞与該当者_賞与該当者に係る資本の額等による割額
                        Else
                            Dim strD070000KAZEI312 As String = "△" & (NullReplace.NDec(.Item("ZennenShihonwariTotal")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-31", strD070000KAZEI312) '賞与該当者_賞与該当者に係る資本の額等による割額
                        End If

                        '「賞与該当者に係る資本の額等による割額」_課税標準額
                        If 0 <= NullReplace.NDec(.Item("ZennenShihonwariKazei")) Then
                            Dim strD070000KAZEI322 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShihonwariKazei")), "############", 13)
                            Report.Text("WA-D070-000-KAZEI-32", strD070000KAZEI322) '賞与該当者_賞与該当者に係る資本の額等による割額_課税標準額
                        Else
                            Dim strD070000KAZEI322 As String = "△" & (NullReplace.NDec(.Item("ZennenShihonwariKazei")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-32", strD070000KAZEI322) '賞与該当者_賞与該当者に係る資本の額等による割額_課税標準額
                        End If

                        '「賞与該当者に係る資本の額等による割額」_税率
                        If NullReplace.NDec(.Item("ZennenShihonwariZeiritsu")) <> 0 Then
                            Dim strD070000RITU32 As String = NullReplace.NDec(.Item("ZennenShihonwariZeiritsu")).ToString("#0.0000")
                            Report.Text("WA-D070-000-RITU-32", strD070000RITU32) '賞与該当者_賞与該当者に係る資本の額等による割額_税率
                        End If

                        '「賞与該当者に係る資本の額等による割額」_対する税額
                        If 0 <= NullReplace.NDec(.Item("ZennenShihonwariZeigaku")) Then
                            Dim strD070000ZEI322 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShihonwariZeigaku")), "############", 13)
                            Report.Text("WA-D070-000-ZEI-32", strD070000ZEI322) '賞与該当者_賞与該当者に係る資本の額等による割額_対する税額
                        Else
                            Dim strD070000ZEI322 As String = "△" & (NullReplace.NDec(.Item("ZennenShihonwariZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-ZEI-32", strD070000ZEI322) '賞与該当者_賞与該当者に係る資本の額等による割額_対する税額
                        End If

                        '前年の収入割額の計_賞与該当者に係る収入の額による割額
                        If 0 <= NullReplace.NDec(.Item("ZennenShunyuwariTotal")) Then
                            Dim strD070000kazei332 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShunyuwariTotal")), "############", 13)
                            Report.Text("WA-D070-000-KAZEI-33", strD070000kazei332) '賞与該当者_賞与該当者に係る収入の額の割額
                        Else
                            Dim strD070000kazei332 As String = "△" & (NullReplace.NDec(.Item("ZennenShunyuwariTotal")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-33", strD070000kazei332) '賞与該当者_賞与該当者に係る収入の額の割額
                        End If

                        '「賞与該当者に係る収入の額の割額」_課税標準額
                        If 0 <= NullReplace.NDec(.Item("ZennenShunyuwariKazei")) Then
                            Dim strD070000kazei342 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShunyuwariKazei")), "############", 13)
                            Report.Text("WA-D070-000-KAZEI-34", strD070000kazei342) '賞与該当者_賞与該当者に係る収入の額の割額_課税標準額
                        Else
                            Dim strD070000kazei342 As String = "△" & (NullReplace.NDec(.Item("ZennenShunyuwariKazei")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-34", strD070000kazei342) '賞与該当者_賞与該当者に係る収入の額の割額_課税標準額
                        End If

                        '「賞与該当者に係る収入の額の割額」_税率
                        If NullReplace.NDec(.Item("ZennenShunyuwariZeiritsu")) <> 0 Then
                            Dim strD070000RITU34 As String = NullReplace.NDec(.Item("ZennenShunyuwariZeiritsu")).ToString("#0.0000")
                            Report.Text("WA-D070-000-RITU-34", strD070000RITU34) '賞与該当者_賞与該当者に係る収入の額の割額_税率
                        End If

                        '「賞与該当者に係る収入の額の割額」_対する税額
                        If 0 <= NullReplace.NDec(.Item("ZennenShunyuwariZeigaku")) Then
                            Dim strD070000ZEI342 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenShunyuwariZeigaku")), "############", 13)
                            Report.Text("WA-D070-000-ZEI-34", strD070000ZEI342) '賞与該当者_賞与該当者に係る収入の額の割額_対する税額
                        Else
                            Dim strD070000ZEI342 As String = "△" & (NullReplace.NDec(.Item("ZennenShunyuwariZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-ZEI-34", strD070000ZEI342) '賞与該当者_賞与該当者に係る収入の額の割額_対する税額
                        End If

                        '前年の事業税額_合計
                        If 0 <= NullReplace.NDec(.Item("ZennenTotalJigyozei")) Then
                            Dim strD070000ZEI352 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenTotalJigyozei")), "############", 13)
                            Report.Text("WA-D070-000-35", strD070000ZEI352) '賞与該当者_事業税額_（合計）
                        Else
                            Dim strD070000ZEI352 As String = "△" & (NullReplace.NDec(.Item("ZennenTotalJigyozei")) * -1).ToString()
                            Report.Text("WA-D070-000-35", strD070000ZEI352) '賞与該当者_事業税額_（合計）
                        End If

                        '前年の事業特定寄附金控除額
                        Report.Text("ZennenJigyoTokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(.Item("ZennenJigyoTokuteiKifuKojoGaku"), "############", 14, True)) '前年の事業特定寄附金控除額

                        '前年の課税標準額に対する税額の計
                        If 0 <= NullReplace.NDec(.Item("ZennenKasouKeiri")) Then
                            ' Previous-year tax totals use the same all-"#" mask at width 13 and
                            ' the same "△" rule for negatives.
                            Dim strD070000KAZEI362 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenKasouKeiri")), "############", 13)
                            Report.Text("WA-D070-000-36", strD070000KAZEI362) '賞与該当者_課税標準額に対する税額の計
                        Else
                            Dim strD070000KAZEI362 As String = "△" & (NullReplace.NDec(.Item("ZennenKasouKeiri")) * -1).ToString()
                            Report.Text("WA-D070-000-36", strD070000KAZEI362) '賞与該当者_課税標準額に対する税額の計
                        End If

                        '前年の税額控除額
                        If 0 <= NullReplace.NDec(.Item("ZennenSozeiJoyaku")) Then
                            Dim strD070000KAZEI372 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenSozeiJoyaku")), "############", 13)
                            Report.Text("WA-D070-000-37", strD070000KAZEI372) '賞与該当者_税額控除額
                        Else
                            Dim strD070000KAZEI372 As String = "△" & (NullReplace.NDec(.Item("ZennenSozeiJoyaku")) * -1).ToString()
                            Report.Text("WA-D070-000-37", strD070000KAZEI372) '賞与該当者_税額控除額
                        End If

                        '前年の納付すべき事業税額
                        If 0 <= NullReplace.NDec(.Item("ZennenNofuJigyozei")) Then
                            Dim strD070000KAZEI382 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenNofuJigyozei")), "############", 13)
                            Report.Text("WA-D070-000-38", strD070000KAZEI382) '賞与該当者_納付すべき事業税額
                        Else
                            Dim strD070000KAZEI382 As String = "△" & (NullReplace.NDec(.Item("ZennenNofuJigyozei")) * -1).ToString()
                            Report.Text("WA-D070-000-38", strD070000KAZEI382) '賞与該当者_納付すべき事業税額
                        End If

                        '前年の法人税割額
                        If 0 <= NullReplace.NDec(.Item("TominzeiZennenHojinwari")) Then
                            ' The corporate-tax-levy amounts start here and go back to the
                            ' "##########00" mask used for the current-period tax amounts.
                            Dim strD070000TOMINREKIJIGYO As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiZennenHojinwari")), "##########00", 13)
                            Report.Text("WA-D070-000-01", strD070000TOMINREKIJIGYO) '前年の法人税割額
                        Else
                            Dim strD070000TOMINREKIJIGYO As String = "△" & (NullReplace.NDec(.Item("TominzeiZennenHojinwari")) * -1).ToString()
                            Report.Text("WA-D070-000-01", strD070000TOMINREKIJIGYO) '前年の法人税割額
                        End If

                        '予定申告納付すべき税額
                        If 0 <= NullReplace.NDec(.Item("TominzeiYoteiShinkoku")) Then
                            Dim strD070000YOTEISHINKOKUZEIGAKU2 As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiYoteiShinkoku")), "##########00", 13)
                            Report.Text("WA-D070-000-02", strD070000YOTEISHINKOKUZEIGAKU2) '予定申告納付すべき税額
                        Else
                            Dim strD070000YOTEISHINKOKUZEIGAKU2 As String = "△" & (NullReplace.NDec(.Item("TominzeiYoteiShinkoku")) * -1).ToString()
                            Report.Text("WA-D070-000-02", strD070000YOTEISHINKOKUZEIGAKU2) '予定申告納付すべき税額
                        End If

                        '修正申告の場合の法人税額
                        If 0 <= NullReplace.NDec(.Item("TominzeiShuseiToukiHojinzei")) Then
                            Dim strD070000SHUSETOKIZEIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiShuseiToukiHojinzei")), "##########00", 13)
                            Report.Text("WA-D070-000-03", strD070000SHUSETOKIZEIGAKU) '修正申告の場合の法人税額
                        Else
                            Dim strD070000SHUSETOKIZEIGAKU As String = "△" & (NullReplace.NDec(.Item("TominzeiShuseiToukiHojinzei")) * -1).ToString()
                            Report.Text("WA-D070-000-03", strD070000SHUSETOKIZEIGAKU) '修正申告の場合の法人税額
                        End If

                        '納付すべき法人税額
                        If 0 <= NullReplace.NDec(.Item("TominzeiNoufuHojinzei")) Then
                            Dim strD070000NOUFUHOJINZEI As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiNoufuHojinzei")), "##########00", 13)
                            Report.Text("WA-D070-000-04", strD070000NOUFUHOJINZEI) '納付すべき法人税額
                        Else
                            Dim strD070000NOUFUHOJINZEI As String = "△" & (NullReplace.NDec(.Item("TominzeiNoufuHojinzei")) * -1).ToString()
                            Report.Text("WA-D070-000-04", strD070000NOUFUHOJINZEI) '納付すべき法人税額
                        End If

                        '均等割月数
                        Report.Text("WA-D070-000-05", NullReplace.NInt(.Item("TominzeiKintowariTsukisu")).ToString("##")) '均等割月数

                        '均等割額
                        If 0 <= NullReplace.NDec(.Item("TominzeiKintowariCalc")) Then
                            ' The month count just above uses "##", so zero months print nothing.
                            ' This per-capita amount is the only one with a comma-grouped mask at
                            ' width 16.
                            Dim strD070000KINTOWARICALC As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiKintowariCalc")), "##,###,###,###", 16)
                            Report.Text("WA-D070-000-06-U", strD070000KINTOWARICALC) '均等割額
                        Else
                            ' Unlike the other amounts, the negative case formats the signed value
                            ' through the mask first and then replaces "-" with "△", so it keeps
                            ' the same alignment as a positive value.
                            Dim strD070000KINTOWARICALC As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiKintowariCalc")), "##,###,###,###", 16).Replace("-", "△")
                            Report.Text("WA-D070-000-06-U", strD070000KINTOWARICALC) '均等割額
                        End If

                        '均等割金額
                        If 0 <= NullReplace.NDec(.Item("TominzeiKintowariKingaku")) Then
                            Dim strD070000KINTOWARIKINGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiKintowariKingaku")), "##########00", 13)
                            Report.Text("WA-D070-000-06", strD070000KINTOWARIKINGAKU) '均等割金額
                        Else
                            Dim strD070000KINTOWARIKINGAKU As String = "△" & (NullReplace.NDec(.Item("TominzeiKintowariKingaku")) * -1).ToString()
                            Report.Text("WA-D070-000-06", strD070000KINTOWARIKINGAKU) '均等割金額
                        End If

                        '納付すべき均等割額
                        If 0 <= NullReplace.NDec(.Item("TominzeiNoufuGaku")) Then
                            Dim strD070000NOUFUGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("TominzeiNoufuGaku")), "##########00", 13)
                            Report.Text("WA-D070-000-07", strD070000NOUFUGAKU) '納付すべき均等割額
                        Else
                            Dim strD070000NOUFUGAKU As String = "△" & (NullReplace.NDec(.Item("TominzeiNoufuGaku")) * -1).ToString()
                            Report.Text("WA-D070-000-07", strD070000NOUFUGAKU) '納付すべき均等割額
                        End If

                        '前年明細_法人税額(個別)﹙戻し税額﹚
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiHojinzeiKobetuKakko")) Then
                            ' Previous-year detail amounts for the corporate tax use the all-"#"
                            ' mask and the same sign handling as the totals above.
                            Dim strD170000MODOSIZEI As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiHojinzeiKobetuKakko")), "############", 13)
                            Report.Text("WA-D170-000-MODOSIZEI", strD170000MODOSIZEI) '前年明細_法人税額(個別)_戻し税額
                        Else
                            Dim strD170000MODOSIZEI As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiHojinzeiKobetuKakko")) * -1).ToString()
                            Report.Text("WA-D170-000-MODOSIZEI", strD170000MODOSIZEI) '前年明細_法人税額(個別)_戻し税額
                        End If

                        '前年明細_法人税額(個別)
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiHojinzeiKobetu")) Then
                            Dim strD170000HOJN As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiHojinzeiKobetu")), "###########0", 13)
                            Report.Text("WA-D170-000-HOJN", strD170000HOJN) '前年明細_法人税額(個別)
                        Else
                            Dim strD170000HOJN As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiHojinzeiKobetu")) * -1).ToString()
                            Report.Text("WA-D170-000-HOJN", strD170000HOJN) '前年明細_法人税額(個別)
                        End If

                        '前年明細_法人税額（均等割額）の計
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiHojinzeiWarigaku")) Then
                            Dim strD070000warigaku As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiHojinzeiWarigaku")), "############", 13)
                            Report.Text("WA-D070-000-09", strD070000warigaku) '前年の法人税額の計
                        Else
                            Dim strD070000warigaku As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiHojinzeiWarigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-09", strD070000warigaku) '前年の法人税額の計
                        End If

                        '前年の都道府県寄附金控除額
                        Report.Text("ZennenMeisaiTodofukenKifuKojoGaku", HtsReportCommon.NRSetFormat(.Item("ZennenMeisaiTodofukenKifuKojoGaku"), "############", 14, True)) '前年の都道府県寄附金控除額

                        ' len fixes the width at 14 for the three NRSetFormat calls below. These
                        ' calls pass the value through NullReplace.NDec first, while the two
                        ' deduction fields printed just before them pass the raw item.
                        Dim len As Integer = 14 '金額項目の桁数

                        '前年の外国の法人税等の額
                        Report.Text("ForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(NullReplace.NDec(.Item("ZennenMeisaiForeignShotokuKojoGaku")), "############", len, True)) '前年の法人税額の所得割額から控除する分の外国の法人税等の額

                        '前年の外国の法人税等の額
                        Report.Text("WA-D070-000-10", HtsReportCommon.NRSetFormat(NullReplace.NDec(.Item("ZennenMeisaiGaikokuHojinKojo")), "############", len, True)) '前年の外国の法人税等の額

                        '前年の課税標準額に対する法人税額の計算
                        Report.Text("WA-D070-000-11", HtsReportCommon.NRSetFormat(NullReplace.NDec(.Item("ZennenMeisaiKasouKeiri")), "############", len, True)) '前年の課税標準額に対する法人税額の計算

                        '前年の税額控除額
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiSozeiJoyaku")) Then
                            Dim strD070000ZEIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiSozeiJoyaku")), "############", 13)
                            Report.Text("WA-D070-000-13", strD070000ZEIGAKU) '前年の税額控除額
                        Else
                            Dim strD070000ZEIGAKU As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiSozeiJoyaku")) * -1).ToString()
                            Report.Text("WA-D070-000-13", strD070000ZEIGAKU) '前年の税額控除額
                        End If

                        '前年の納付すべき法人税額
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiNoufuHojinzei")) Then
                            Dim strD070000ZEIGAKU As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiNoufuHojinzei")), "############", 13)
                            Report.Text("WA-D070-000-14", strD070000ZEIGAKU) '前年の納付すべき法人税額
                        Else
                            Dim strD070000ZEIGAKU As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiNoufuHojinzei")) * -1).ToString()
                            Report.Text("WA-D070-000-14", strD070000ZEIGAKU) '前年の納付すべき法人税額
                        End If

                        '前年のリース譲渡額に対する税額の計算
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiLeaseHojinzei")) Then
                            Dim strD070000ZEI15 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiLeaseHojinzei")), "############", 13)
                            Report.Text("WA-D070-000-15", strD070000ZEI15) '前年のリース譲渡額に対する税額の計算
                        Else
                            Dim strD070000ZEI15 As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiLeaseHojinzei")) * -1).ToString()
                            Report.Text("WA-D070-000-15", strD070000ZEI15) '前年のリース譲渡額に対する税額の計算
                        End If

                        '前年の差引法人税額
                        If 0 <= NullReplace.NDec(.Item("ZennenMeisaiSashihikiHojinzeigaku")) Then
                            Dim strD070000ZEI16 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiSashihikiHojinzeigaku")), "############", 13)
                            Report.Text("WA-D070-000-16", strD070000ZEI16) '前年の差引法人税額
                        Else
                            Dim strD070000ZEI16 As String = "△" & (NullReplace.NDec(.Item("ZennenMeisaiSashihikiHojinzeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-16", strD070000ZEI16) '前年の差引法人税額
                        End If

                        '前年度の所得金額に対する法人税額の計算期間
                        If Not IsDBNull(.Item("ZennendoFrom")) Then
                            ' Each date is written only when the column is not DBNull and the era
                            ' conversion returns a result. Otherwise the era and the three date
                            ' fields stay empty.
                            edate = du.ToJapaneseEra(CDate(.Item("ZennendoFrom")))
                            If Not IsNothing(edate) Then
                                Report.Text("WA-D000-000-C-ZG-MEI", edate.Era)
                                Report.Text("WA-D000-000-ZGYO-ZYY", NullReplace.NInt(edate.Year).ToString("##"))
                                Report.Text("WA-D000-000-ZGYO-ZMM", NullReplace.NInt(edate.Month).ToString("##"))
                                Report.Text("WA-D000-000-ZGYO-ZDD", NullReplace.NInt(edate.Day).ToString("##"))
                            End If
                        End If
                        ' The end of the previous-year period uses the same conversion and the
                        ' same empty-on-failure rule as its start.
                        If Not IsDBNull(.Item("ZennendoTo")) Then
                            edate = du.ToJapaneseEra(CDate(.Item("ZennendoTo")))
                            If Not IsNothing(edate) Then
                                Report.Text("WA-D000-000-C-IG-MEI", edate.Era)
                                Report.Text("WA-D000-000-ZGYO-IYY", NullReplace.NInt(edate.Year).ToString("##"))
                                Report.Text("WA-D000-000-ZGYO-IMM", NullReplace.NInt(edate.Month).ToString("##"))
                                Report.Text("WA-D000-000-ZGYO-IDD", NullReplace.NInt(edate.Day).ToString("##"))
                            End If
                        End If

                        '修正事業税額
                        If 0 <= NullReplace.NDec(.Item("ZennenNofuJigyozeiShotoku")) Then
                            ' The four previous-year breakdowns (income, added value, capital,
                            ' revenue) repeat the all-"#" mask and "△" pattern under separate
                            ' field numbers.
                            Dim str As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenNofuJigyozeiShotoku")), "############", 13)
                            Report.Text("WA-D070-000-39", str) '修正事業税額 所得割額
                        Else
                            Dim str As String = "△" & (NullReplace.NDec(.Item("ZennenNofuJigyozeiShotoku")) * -1).ToString()
                            Report.Text("WA-D070-000-39", str) '修正事業税額 所得割額
                        End If

                        If 0 <= NullReplace.NDec(.Item("ZennenNofuJigyozeiFukakachi")) Then
                            Dim str As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenNofuJigyozeiFukakachi")), "############", 13)
                            Report.Text("WA-D070-000-40", str) '修正事業税額 付加価値額
                        Else
                            Dim str As String = "△" & (NullReplace.NDec(.Item("ZennenNofuJigyozeiFukakachi")) * -1).ToString()
                            Report.Text("WA-D070-000-40", str) '修正事業税額 付加価値額
                        End If

                        If 0 <= NullReplace.NDec(.Item("ZennenNofuJigyozeiShihon")) Then
                            Dim str As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenNofuJigyozeiShihon")), "############", 13)
                            Report.Text("WA-D070-000-41", str) '修正事業税額 資本金額
                        Else
                            Dim str As String = "△" & (NullReplace.NDec(.Item("ZennenNofuJigyozeiShihon")) * -1).ToString()
                            Report.Text("WA-D070-000-41", str) '修正事業税額 資本金額
                        End If

                        If 0 <= NullReplace.NDec(.Item("ZennenNofuJigyozeiShunyu")) Then
                            Dim str As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZennenNofuJigyozeiShunyu")), "############", 13)
                            Report.Text("WA-D070-000-42", str) '修正事業税額 収入金額
                        Else
                            Dim str As String = "△" & (NullReplace.NDec(.Item("ZennenNofuJigyozeiShunyu")) * -1).ToString()
                            Report.Text("WA-D070-000-42", str) '修正事業税額 収入金額
                        End If

                        '所得等の金額に対する税額の計算
                        If 0 <= NullReplace.NDec(.Item("ShotokuwariKazei")) Then
                            ' Income-based calculation: the tax base, then the rate, then the tax,
                            ' each in its own field.
                            Dim strD070000KAZEI43 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShotokuwariKazei")), "##########00", 13)
                            Report.Text("WA-D070-000-KAZEI-43", strD070000KAZEI43) '所得割_所得割額_課税標準額
                        Else
                            Dim strD070000KAZEI43 As String = "△" & (NullReplace.NDec(.Item("ShotokuwariKazei")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-43", strD070000KAZEI43) '所得割_所得割額_課税標準額
                        End If

                        If NullReplace.NDec(.Item("ShotokuwariZeiritsu")) <> 0 Then
                            ' Unlike the four-decimal rates above, this rate uses "##0.0"; for
                            ' example, 7 prints as "7.0". Zero is skipped.
                            Dim strD070000RITU43 As String = NullReplace.NDec(.Item("ShotokuwariZeiritsu")).ToString("##0.0")
                            Report.Text("WA-D070-000-RITU-43", strD070000RITU43) '所得割_所得割額_税率
                        End If

                        If 0 <= NullReplace.NDec(.Item("ShotokuwariZeigaku")) Then
                            Dim strD070000ZEI43 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShotokuwariZeigaku")), "############", 13)
                            Report.Text("WA-D070-000-ZEI-43", strD070000ZEI43) '所得割_所得割額_対する税額
                        Else
                            Dim strD070000ZEI43 As String = "△" & (NullReplace.NDec(.Item("ShotokuwariZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-ZEI-43", strD070000ZEI43) '所得割_所得割額_対する税額
                        End If

                        '収入金額に対する税額の計算
                        If 0 <= NullReplace.NDec(.Item("ShunyuwariKazei")) Then
                            ' Revenue-based calculation uses the same three-field layout as the
                            ' income-based one just above.
                            Dim strD070000KAZEI44 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShunyuwariKazei")), "##########00", 13)
                            Report.Text("WA-D070-000-KAZEI-44", strD070000KAZEI44) '収入割_収入金額の割額_課税標準額
                        Else
                            Dim strD070000KAZEI44 As String = "△" & (NullReplace.NDec(.Item("ShunyuwariKazei")) * -1).ToString()
                            Report.Text("WA-D070-000-KAZEI-44", strD070000KAZEI44) '収入割_収入金額の割額_課税標準額
                        End If

                        If NullReplace.NDec(.Item("ShunyuwariZeiritsu")) <> 0 Then
                            ' Same one-decimal, skip-on-zero rule as the income-based rate.
                            Dim strD070000RITU44 As String = NullReplace.NDec(.Item("ShunyuwariZeiritsu")).ToString("##0.0")
                            Report.Text("WA-D070-000-RITU-44", strD070000RITU44) '収入割_収入金額の割額_税率
                        End If

                        If 0 <= NullReplace.NDec(.Item("ShunyuwariZeigaku")) Then
                            Dim strD070000ZEI44 As String = Strings.RSetFormat(NullReplace.NDec(.Item("ShunyuwariZeigaku")), "############", 13)
                            Report.Text("WA-D070-000-ZEI-44", strD070000ZEI44) '収入割_収入金額の割額_対する税額
                        Else
                            Dim strD070000ZEI44 As String = "△" & (NullReplace.NDec(.Item("ShunyuwariZeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-ZEI-44", strD070000ZEI44) '収入割_収入金額の割額_対する税額
                        End If

                        '納付すべき地方法人特別税額の計
                        If 0 <= NullReplace.NDec(.Item("TotalChihoHojin")) Then
                            ' The remaining totals use the all-"#" mask with the usual "△"
                            ' handling.
                            Dim strD070000KANPUSOZEI As String = Strings.RSetFormat(NullReplace.NDec(.Item("TotalChihoHojin")), "############", 13)
                            Report.Text("WA-D070-000-45", strD070000KANPUSOZEI) '納付すべき地方法人特別税額 合計
                        Else
                            Dim strD070000KANPUSOZEI As String = "△" & (NullReplace.NDec(.Item("TotalChihoHojin")) * -1).ToString()
                            Report.Text("WA-D070-000-45", strD070000KANPUSOZEI) '納付すべき地方法人特別税額 合計
                        End If

                        '課税標準額に対する税額の計
                        If 0 <= NullReplace.NDec(.Item("KasokeiriKojogaku")) Then
                            Dim strD070000KAZEI462 As String = Strings.RSetFormat(NullReplace.NDec(.Item("KasokeiriKojogaku")), "############", 13)
                            Report.Text("WA-D070-000-46", strD070000KAZEI462) '法人事業税　課税標準額に対する税額の計　控除額
                        Else
                            Dim strD070000KAZEI462 As String = "△" & (NullReplace.NDec(.Item("KasokeiriKojogaku")) * -1).ToString()
                            Report.Text("WA-D070-000-46", strD070000KAZEI462) '法人事業税　課税標準額に対する税額の計　控除額
                        End If

                        ' One variable is reused for three fields. Each value is written before
                        ' the next assignment, so nothing carries over between them.
                        Dim strD070000NOUFUZEI As String

                        '税額控除額
                        If 0 <= NullReplace.NDec(.Item("SozeiKojogaku")) Then
                            strD070000NOUFUZEI = Strings.RSetFormat(NullReplace.NDec(.Item("SozeiKojogaku")), "############", 13)
                            Report.Text("WA-D070-000-47", strD070000NOUFUZEI) '地方法人特別税額 税額控除額
                        Else
                            strD070000NOUFUZEI = "△" & (NullReplace.NDec(.Item("SozeiKojogaku")) * -1).ToString()
                            Report.Text("WA-D070-000-47", strD070000NOUFUZEI) '地方法人特別税額 税額控除額
                        End If

                        '差引法人税額
                        If 0 <= NullReplace.NDec(.Item("NofuChihoHojin")) Then
                            strD070000NOUFUZEI = Strings.RSetFormat(NullReplace.NDec(.Item("NofuChihoHojin")), "############", 13)
                            Report.Text("WA-D070-000-48", strD070000NOUFUZEI) '地方法人特別税額 控除不足還付税額
                        Else
                            strD070000NOUFUZEI = "△" & (NullReplace.NDec(.Item("NofuChihoHojin")) * -1).ToString()
                            Report.Text("WA-D070-000-48", strD070000NOUFUZEI) '地方法人特別税額 控除不足還付税額
                        End If

                        '特別法人事業税額及び地方法人特別税額に係る附加算税の額（注15の4）
                        If 0 <= NullReplace.NDec(.Item("Ho15no4Zeigaku")) Then
                            ' The surcharge field follows the same mask and sign handling as the
                            ' other totals.
                            strD070000NOUFUZEI = Strings.RSetFormat(NullReplace.NDec(.Item("Ho15no4Zeigaku")), "############", 13)
                            Report.Text("WA-D070-000-49", strD070000NOUFUZEI) '特別法人事業税額及び地方法人特別税額に係る附加算税の額（注15の4）
                        Else
                            strD070000NOUFUZEI = "△" & (NullReplace.NDec(.Item("Ho15no4Zeigaku")) * -1).ToString()
                            Report.Text("WA-D070-000-49", strD070000NOUFUZEI) '特別法人事業税額及び地方法人特別税額に係る附加算税の額（注15の4）
                        End If

                        ' The office name is the row value when HtsJimushoNameKbn is set;
                        ' otherwise FwkKomonsakiUtil supplies it from UserContext. It is computed
                        ' even when not printed, because the tax-accountant block below tests
                        ' whether it is empty.
                        Dim HtsJimushoNameKbn As Boolean = NullReplace.NBool(.Item("HtsJimushoNameKbn"))
                        Dim JimushoName As String = ""
                        If HtsJimushoNameKbn Then
                            JimushoName = NullReplace.NStr(.Item("HtsJimushoName"))
                        Else
                            JimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
                        End If
                        ' printJimushoName comes from GetPrintUmu, which runs at the start of this
                        ' method, so the flag matches the current report type and dialog settings.
                        If printJimushoName Then
                            Report.Text("JimushoName", JimushoName) '事務所名
                        End If

                        Dim kanyoZeirishiName As String = ""

                        ' The tax-accountant name is the row value when its Kbn is set, otherwise
                        ' the name FwkKomonsakiUtil supplies.
                        If NullReplace.NBool(.Item("KanyoZeirishiNameKbn")) Then
                            kanyoZeirishiName = NullReplace.NStr(.Item("KanyoZeirishiName"))
                        Else
                            kanyoZeirishiName = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
                        End If

                        ' In e-Tax mode a separate name from FwkKomonsakiUtil goes into the
                        ' electronic field. kanyoZeirishiName and printKanyoZeirishiName are not
                        ' used in that branch.
                        If ReportCommonInfo.Instance.Etax Then
                            '関与税理士
                            Report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(UserContext))
                        ElseIf printKanyoZeirishiName Then

                            ' The encoding is fetched again here; it is the same Shift_JIS
                            ' encoding already held in enc.
                            enc = System.Text.Encoding.GetEncoding("Shift_JIS")
                            Dim strZEIRISHIMEICount As Integer = enc.GetByteCount(kanyoZeirishiName)

                            ' The field pair depends on whether an office name exists. Within each
                            ' pair the -01/base field takes names up to 30 bytes. For example, a
                            ' 15-kanji name (30 bytes) stays there, while 16 kanji (32 bytes) move
                            ' to the -02/-S field.
                            If JimushoName = "" Then
                                If strZEIRISHIMEICount <= 30 Then
                                    Report.Text("WA-ZEIRISHIMEI-01", kanyoZeirishiName) '関与税理士(氏名)
                                Else
                                    Report.Text("WA-ZEIRISHIMEI-02", kanyoZeirishiName) '関与税理士(氏名)
                                End If
                            Else
                                If strZEIRISHIMEICount <= 30 Then
                                    Report.Text("KanyoZeirishiName", kanyoZeirishiName) '関与税理士(氏名)
                                Else
                                    Report.Text("KanyoZeirishiName-S", kanyoZeirishiName) '関与税理士(氏名)
                                End If
                            End If

                        End If

                        '備考
                        Report.Text("Bikou", NullReplace.NStr(.Item("Bikou"))) '備考

                    End With

                End If

                ' The capital and period fields use the first basic-info row. The capital amount
                ' itself is read from the first client-master row even though it sits inside this
                ' With block.
                If 0 < ds.Tables("M_HtsBasicInfo").Rows.Count Then

                    With ds.Tables("M_HtsBasicInfo").Rows(0)

                        '資本金の額又は出資金の額
                        If 0 <= NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin")) Then
                            ' Capital and asset amounts use a 13-"#" mask at width 15. Negatives
                            ' use the plain "△" form.
                            Dim strD170000SINKOKUZEN As String = Strings.RSetFormat(NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin")), "#############", 15)
                            Report.Text("WA-D170-000-SINKOKU-ZEN", strD170000SINKOKUZEN) '資本金の額又は出資金の額
                        Else
                            Dim strD170000SINKOKUZEN As String = "△" & (NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin")) * -1).ToString()
                            Report.Text("WA-D170-000-SINKOKU-ZEN", strD170000SINKOKUZEN) '資本金の額又は出資金の額
                        End If

                        'ｲ 課税資産
                        If 0 <= NullReplace.NDec(.Item("ZenkiShisanUnder")) Then
                            ' The taxable-asset book value follows the same width-15 mask and sign
                            ' rule.
                            Dim strD000000SHIHONKIN As String = Strings.RSetFormat(NullReplace.NDec(.Item("ZenkiShisanUnder")), "#############", 15)
                            Report.Text("WA-D000-000-SHIHONKIN", strD000000SHIHONKIN) '期首時の課税資産の帳簿価額の総額
                        Else
                            Dim strD000000SHIHONKIN As String = "△" & (NullReplace.NDec(.Item("ZenkiShisanUnder")) * -1).ToString()
                            Report.Text("WA-D000-000-SHIHONKIN", strD000000SHIHONKIN) '期首時の課税資産の帳簿価額の総額
                        End If

                        'ロ　期中増加資産から生じた負債の額と剰余金の額を加算した金額
                        Report.Text("ZenKimatsuShihonGassan", HtsReportCommon.NRSetFormat(.Item("ZenKimatsuShihonGassan"), "#############", 15, True)) '前期末の資本金等の額に期中増加資産に係る負債の額と剰余金の額を加算した金額

                        'ハ　合計額
                        Report.Text("ZenkiShisanTotal", HtsReportCommon.NRSetFormat(.Item("ZenkiShisanTotal"), "#############", 15, True)) '期首時課税資産に乗ずる割合のうち期中において資本金の増加があった場合の金額

                        '期中に増加した又は減少した資本金の額等につき加算し又は減算した資本金の額又は出資金の額の計算期間
                        If Not IsDBNull(.Item("ChukanCalcDateFrom")) Then
                            ' Converts the start of the interim calculation period to era form.
                            ' The era name is written only when the conversion gives a result.
                            edate = du.ToJapaneseEra(CDate(.Item("ChukanCalcDateFrom")))
                            If Not IsNothing(edate) Then
                                Report.Text("WA-B000-000-C-ZG-MEI", edate.Era)
                            End If
                            Report.Text("WA-B000-000-C-ZYY", NullReplace.NInt(edate.Year).ToString("##"))
                            Report.Text("WA-B000-000-C-ZMM", NullReplace.NInt(edate.Month).ToString("##"))
                            Report.Text("WA-B000-000-C-ZDD", NullReplace.NInt(edate.Day).ToString("##"))
                        End If
                        If Not IsDBNull(.Item("ChukanCalcDateTo")) Then
                            ' The end of the calculation period is handled the same way as its
                            ' start.
                            edate = du.ToJapaneseEra(CDate(.Item("ChukanCalcDateTo")))
                            If Not IsNothing(edate) Then
                                Report.Text("WA-B000-000-C-IG-MEI", edate.Era)
                            End If
                            Report.Text("WA-B000-000-C-IYY", NullReplace.NInt(edate.Year).ToString("##"))
                            Report.Text("WA-B000-000-C-IMM", NullReplace.NInt(edate.Month).ToString("##"))
                            Report.Text("WA-B000-000-C-IDD", NullReplace.NInt(edate.Day).ToString("##"))
                        End If

                    End With
                End If

                ' The client-master section prints the corporate number, the address and phone
                ' number of the place of tax payment, and the tax-accountant phone number.
                If 0 < ds.Tables("M_CmmKomonsakiInfo").Rows.Count Then

                    With ds.Tables("M_CmmKomonsakiInfo").Rows(0)

                        '法人番号
                        'e-tax対応として統合時印字処理を帳票側に持っていく
                        If DateValue("2016/1/1") <= UserContext.Komonsaki.FromJigyoNendo Then
                            ' The corporate number is printed only for fiscal years starting on or
                            ' after its fixed cutoff date.
                            Report.Text("HojinNumber", NullReplace.NStr(.Item("HojinNumber")))
                        End If

                        ' For fiscal years starting up to the earlier cutoff day, the two address
                        ' lines are printed into separate fields, and only when the branch-output
                        ' flag is off.
                        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                            If addressOutputKbn = False Then


                                ' Address1 and Address2 go into two fields, one above the other.
                                ' Nothing is combined in this period.
                                Dim Address1 As String = NullReplace.NStr(.Item("Address1"))
                                Report.Text("WA-B000-000-N-ZYUSYO-O", Address1) '事務所住所

                                Dim Address2 As String = NullReplace.NStr(.Item("Address2"))
                                Report.Text("WA-B000-000-N-ZYUSYO-U", Address2) '所在地

                            End If
                        End If

                        ' From the next day onward a single address field is used, and the address
                        ' is chosen by HojinNozeichiAddress2Kbn on the first local-basic row.
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            If addressOutputKbn = False Then

                                ' With the flag off, Address1 and Address2 are joined with no
                                ' separator. With the flag on, the separately stored alternative
                                ' address replaces both.
                                If Not NullReplace.NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiAddress2Kbn")) Then
                                    Dim HojinNozeichiAddress As String = NullReplace.NStr(.Item("Address1")) & NullReplace.NStr(.Item("Address2"))
                                    Report.Text("HojinNozeichiAddress", HojinNozeichiAddress) '事務所住所

                                Else
                                    Report.Text("HojinNozeichiAddress", NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiAddress2")))
                                End If

                            End If
                        End If

                        ' In e-Tax mode the phone number of the place of tax payment is always
                        ' written. Outside e-Tax mode it is written only when the branch-output
                        ' flag is off.
                        If ReportCommonInfo.Instance.Etax Then
                            ' Tel1 is used for the earlier period, and also for the later period
                            ' when HojinNozeichiTel2Kbn is off. Only in the later period with that
                            ' flag on does the alternative phone number replace it.
                            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") OrElse (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso Not NullReplace.NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2Kbn"))) Then
                                Dim strHojinNozeichiTel1 As String = NullReplace.NStr(.Item("Tel1"))
                                Report.Text("WR-TEL-01", strHojinNozeichiTel1) '納税地（電話番号）１
                            Else
                                Report.Text("WR-TEL-01", NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2"))) '納税地（電話番号）１
                            End If
                        ElseIf addressOutputKbn = False Then
                            ' Same period-and-flag rule as the e-Tax branch, so both modes pick
                            ' the same number when it is printed.
                            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") OrElse (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso Not NullReplace.NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2Kbn"))) Then
                                Dim strHojinNozeichiTel1 As String = NullReplace.NStr(.Item("Tel1")) '納税地（電話番号）１
                                Report.Text("WR-TEL-01", strHojinNozeichiTel1)
                            Else
                                Report.Text("WR-TEL-01", NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2")))
                            End If
                        End If


                        '関与税理士 電話番号
                        Dim KanyoZeirishiTelKbn As Boolean = NullReplace.NBool(ds.Tables("M_HtsYoteiDofuken").Rows(currentPage).Item("KanyoZeirishiTelKbn"))
                        ' The override flag and value for the tax-accountant phone are read from
                        ' the prefecture row for this page; the fallback comes from the client
                        ' master.
                        Dim strAA09_0000000_ZEIRISHIDENWANGO As String
                        If KanyoZeirishiTelKbn Then
                            strAA09_0000000_ZEIRISHIDENWANGO = NullReplace.NStr(ds.Tables("M_HtsYoteiDofuken").Rows(currentPage).Item("KanyoZeirishiTel")) '関与税理士（電話番号）
                        Else
                            strAA09_0000000_ZEIRISHIDENWANGO = NullReplace.NStr(.Item("KanyoZeirishiTel")) '関与税理士（電話番号）
                        End If
                        ' The row-count test always passes here, because the placeholder logic in
                        ' OutputEdit guarantees at least one row. In practice only
                        ' printKanyoZeirishiTel decides.
                        If ds.Tables("M_HtsYoteiDofuken").Rows.Count > 0 AndAlso printKanyoZeirishiTel Then
                            Report.Text("WA-TEL", strAA09_0000000_ZEIRISHIDENWANGO) '関与税理士（電話番号）
                        End If

                    End With
                End If

                ' H28元号指定処理
                If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
                    ' Prints the client's fiscal-year start from UserContext in era form. The
                    ' value is the same on every page.
                    edate = du.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
                    If Not IsNothing(edate) Then
                        Report.Text("WA-B000-000-ZGYO-ZG-MEI", edate.Era)
                    End If
                    Report.Text("WA-B000-000-ZGYO-ZYY", NullReplace.NInt(edate.Year).ToString("##"))
                    Report.Text("WA-B000-000-ZGYO-ZMM", NullReplace.NInt(edate.Month).ToString("##"))
                    Report.Text("WA-B000-000-ZGYO-ZDD", NullReplace.NInt(edate.Day).ToString("##"))
                End If
                If Not IsDBNull(UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
                    ' The fiscal-year end is printed the same way from UserContext.
                    edate = du.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)
                    If Not IsNothing(edate) Then
                        Report.Text("WA-B000-000-ZGYO-IG-MEI", edate.Era)
                    End If
                    Report.Text("WA-B000-000-ZGYO-IYY", NullReplace.NInt(edate.Year).ToString("##"))
                    Report.Text("WA-B000-000-ZGYO-IMM", NullReplace.NInt(edate.Month).ToString("##"))
                    Report.Text("WA-B000-000-ZGYO-IDD", NullReplace.NInt(edate.Day).ToString("##"))
                End If
                'H28対応e-tax対応
                If ReportCommonInfo.Instance.Etax Then
                    '申告区分
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" Then
                        ' Return type "0" prints "予定" and "1" prints "修正予定". Any other value
                        ' leaves the field empty.
                        Report.Text("DEN-SHINKOKU-SHU", "予定")
                    ElseIf NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" Then
                        Report.Text("DEN-SHINKOKU-SHU", "修正予定")
                    End If
                    '事業年度_自（YYYYMMDD）
                    Report.Text("DEN-SEIREKI-ZGYMD", Strings.RSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4) & Strings.RSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2) & Strings.RSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2))
                    '事業年度_至（YYYYMMDD）
                    Report.Text("DEN-SEIREKI-IGYMD", Strings.RSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4) & Strings.RSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2) & Strings.RSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2))

                End If

            End If
        End Sub

        ''' <summary>
        ''' Sets the three print flags used by EditDataSet. The item settings are fetched once per
        ''' instance and cached in printItemResult. The report type decides whether per-type
        ''' settings apply (printKobetu). The flags come from those settings only when customize
        ''' data is present and its PrintKbn is True; otherwise all three flags are True.
        ''' </summary>
        Private Sub GetPrintUmu(ByVal customInfo As HtsReportDataHolderData, ByVal info As OutputInfoItem)

            '印字項目設定取得
            If printItemResult Is Nothing Then
                ' The settings are requested from the service gateway with the single key
                ' "HtsYoteiDofuken". This runs only on the first call, while printItemResult is
                ' still Nothing.
                Dim parameterColl As New ArrayList
                Dim ps As New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW
                parameterColl.Add("HtsYoteiDofuken")
                ' The result is cached even when the dialog branch below will not use it, so later
                ' pages and later calls reuse the same settings.
                printItemResult = ps.GetPrintItemSetting(Me.UserContext, parameterColl)
            End If

            ' Report types not listed below, such as TeishutsuYouJitumu's sibling types not named
            ' here, keep printKobetu at False.
            Dim printKobetu As Boolean = False
            ' The four submission and office types pass True and the two copy types pass False.
            ' PrintUmu receives this value as its third argument.
            Select Case info.ReportSyurui

                Case ReportSyurui.TeishutsuYou          '提出用
                    printKobetu = True
                Case ReportSyurui.JimushoYou            '事務所用
                    printKobetu = True
                Case ReportSyurui.TeishutsuYouJitumu    '提出用（実務）
                    printKobetu = True
                Case ReportSyurui.TeishutsuYouUtsushi   '提出用写
                    printKobetu = True
                Case ReportSyurui.Hikae                 '控用
                    printKobetu = False
                Case ReportSyurui.Jimusho               '事務所控用
                    printKobetu = False

            End Select

            'カスタマイズダイアログの設定でない場合(レイアウト等でシステム上印字しない設定になっている)
            If customInfo Is Nothing OrElse Not customInfo.PrintKbn Then
                ' Without dialog data, or with its PrintKbn off, every optional item is printed.
                ' Flags left from an earlier page are overwritten on each call.
                Me.printKanyoZeirishiName = True
                Me.printKanyoZeirishiTel = True
                Me.printJimushoName = True
            Else
                'カスタマイズダイアログの設定である場合
                Me.printKanyoZeirishiName = printItemResult.PrintUmu(ClassName, "KanyoZeirishi", printKobetu)
                ' Each flag is looked up by this class's name and an item key. Office name and
                ' tax-accountant phone use their own keys, separate from the tax-accountant name.
                Me.printJimushoName = printItemResult.PrintUmu(ClassName, "JimushoName", printKobetu)
                Me.printKanyoZeirishiTel = printItemResult.PrintUmu(ClassName, "KanyoZeirishiTel", printKobetu)
            End If

        End Sub

    End Class

End Namespace

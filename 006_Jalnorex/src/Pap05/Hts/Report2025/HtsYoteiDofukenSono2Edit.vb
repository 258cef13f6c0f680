' Fills a tax report form page by page, one page for each row of the M_HtsYoteiDofukenSono2 table.
' OutputEdit drives the loop: for each row it sets currentPage, opens the form and its layers,
' calls PositionSetting and EditDataSet, and then closes the form. EditDataSet reads that row and
' the first rows of the basic-info, client-info and local-basic-info tables, and writes each value
' to a named form field with Report.Text. Per-item flags choose between a value overridden on the
' row and the client default. The ReportCommonInfo Etax switch selects either electronic-filing
' fields, with a filing-destination code lookup, or paper fields whose variants are picked by
' Shift_JIS byte width.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.Report2025

    Public Class HtsYoteiDofukenSono2Edit
        Inherits HtsEditBase

        ''' <summary>
        ''' Key passed to printItemResult.PrintUmu in GetPrintUmu, so it must match the key the
        ''' print-item settings are stored under.
        ''' </summary>
        Private Const ClassName As String = "HtsYoteiDofukenSono2Edit"    '帳票クラスＩＤ

        ''' <summary>
        ''' Tax-item code passed to GetOneEltaxTeishutsusaki to narrow the electronic-filing
        ''' destination lookup.
        ''' </summary>
        Private Const ZeimokuKbn As String = "102"

        ''' <summary>
        ''' Loaded in EditDataSet from the first M_HtsChihoBasicInfo row. It decides whether
        ''' addresses and the second phone come from the page row (True) or from client info and
        ''' office records (False).
        ''' </summary>
        Private addressOutputKbn As Boolean = False
        ''' <summary>
        ''' The three print flags default to True and are overwritten by GetPrintUmu at the start of
        ''' every EditDataSet call.
        ''' </summary>
        Private printKanyoZeirishiName As Boolean = True
        Private printKanyoZeirishiTel As Boolean = True
        Private printJimushoName As Boolean = True
        ''' <summary>
        ''' Cached for the life of the instance: GetPrintUmu queries the settings only while this is
        ''' Nothing, so later pages reuse the first result.
        ''' </summary>
        Private printItemResult As Framework.Data.PrintItemSettingResultData = Nothing

        Private htsjigyosho As New Data2025.HtsJigyoshoInfoData

        ''' <summary>
        ''' Driving table: each row becomes one page, and currentPage indexes into it.
        ''' </summary>
        Private Const myBaseTable As String = "M_HtsYoteiDofukenSono2"
        ''' <summary>
        ''' Set by OutputEdit before each EditDataSet call. EditDataSet reads every page-specific
        ''' value through Rows(currentPage), so it must not be called with a stale index.
        ''' </summary>
        Public Property currentPage As Integer = 0
        ''' <summary>
        ''' This table and the two below are filled once in OutputEdit and disposed at its end, so
        ''' they are only usable inside one OutputEdit call.
        ''' </summary>
        Public Property tblCmmKomonsakiKeiriTantosha As New Data2025.CmmKomonsakiKeiriTantoshaData
        Public Property seimokuData As New Data2025.DssELtaxNozeishaZeimokuInfoData
        Public Property kanriData As New Data2025.DssELtaxZeimuJimushoData

        ''' <summary>
        ''' Loops over the main table, producing one opened, filled and closed form per row, with a
        ''' blank page when the table is empty.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Try
                Dim dsData As DataSet = info.Data
                Dim ReportName As String = String.Empty
                Dim HyoshiCode As String = String.Empty
                If dsData.Tables(myBaseTable).Rows.Count = 0 Then
                    Dim dt As New Data2025.HtsYoteiDofukenSono2Data
                    Dim r As Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
                    r = dt.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
                    r.JimushoID = UserContext.JimushoID
                    r.NaibuID = UserContext.Komonsaki.NaibuID
                    r.TodofukenCode = String.Empty
                    dt.M_HtsYoteiDofukenSono2.AddM_HtsYoteiDofukenSono2Row(r)

                    ' Merging into the caller's DataSet is what lets the loop below and
                    ' EditDataSet find the placeholder row.
                    dsData.Merge(dt.M_HtsYoteiDofukenSono2)
                End If

                ' The electronic-filing destination tables are only loaded when Etax is on,
                ' because only that path calls GetOneEltaxTeishutsusaki.
                If ReportCommonInfo.Instance.Etax = True Then
                    seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
                    kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
                End If

                '計理士データをセット
                tblCmmKomonsakiKeiriTantosha.Merge(dsData.Tables("M_CmmKomonsakiKeiriTantosha"))

                Dim i As Integer
                ' One iteration per row; currentPage must be set first because EditDataSet and
                ' PositionSetting read the row through it.
                For i = 0 To dsData.Tables(myBaseTable).Rows.Count - 1
                    currentPage = i

                    ' Paper output in Printing mode uses the data-only form with layers A and B
                    ' for OnlyData, and the full form with layers A to D for every other report
                    ' kind.
                    If ReportCommonInfo.Instance.Etax = False Then
                        Select Case ReportCommonInfo.Instance.PrintSyurui()
                            Case PrintSyurui.Printing   '印刷する
                                Select Case info.ReportSyurui
                                    Case ReportSyurui.OnlyData
                                        ReportName = "HTCY6301Sono2"
                                        HyoshiCode = "A,B"
                                    Case Else
                                        ReportName = "HTCY6300Sono2"
                                        HyoshiCode = "A,B,C,D"
                                End Select
                        End Select
                    Else
                        'ReportName="HTCY6301Sono2"のままだとエラーになる為、表紙コードのみを書き換える
                        ReportName = "HTCY6300Sono2"
                        HyoshiCode = "A,B,C,D"
                    End If

                    ' The form must be opened and its layers set before positions and data are
                    ' written; FormClose then finishes the page before the next row opens a new
                    ' form.
                    report.FormOpen(ReportName, False)
                    report.LayerSet(HyoshiCode)

                    'ページの定義情報などをセットしていく
                    PositionSetting(report, info)

                    'データをレポートエンジンに引き渡していく
                    EditDataSet(report, info)

                    Try
                        report.FormClose()
                    Catch ex As Exception
                        Throw ex
                    End Try
                Next
            Catch jEx As Pap05Exception
                Throw New Pap05DBException("帳票出力処理時にエラーが発生しました。", jEx)
            End Try
            ' Reached only after the loop completes, because every caught exception is rethrown.
            tblCmmKomonsakiKeiriTantosha.Dispose()
            seimokuData.Dispose()
            kanriData.Dispose()
        End Sub

        ''' <summary>
        ''' Writes every field of the current page from the row at currentPage plus the first rows
        ''' of the shared basic-info tables.
        ''' </summary>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            ' Stays Nothing when info.Customize is not set, which skips the submission date below
            ' and makes GetPrintUmu keep all print flags on.
            Dim data As Data2025.HtsReportDataHolderData
            Dim nendoValue As List(Of String)
            Dim HontenflgUID As Boolean = False
            Dim dsData As DataSet = info.Data
            Dim LenSheitenAddress As Integer = 0
            Dim strLibrendo As String = ""
            ' Byte counts in Shift_JIS, where a full-width character counts as 2 and a half-width
            ' one as 1, decide which field variant fits the printed box.
            Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

            'Custimize情報から出力内容を確認（ＨｔｓＢａｓｉｃＩｎｆｏを垂れ流す為に必要）
            If IsNothing(info.Customize) = False Then
                data = info.Customize
            End If

            '集合出力時モード(0)(予定法人/法人)
            Call GetPrintUmu(data, info)

            If IsDBNull(dsData.Tables(myBaseTable)) = True Then Exit Sub
            If IsDBNull(dsData.Tables("M_HtsBasicInfo")) = True Then Exit Sub
            If IsDBNull(dsData.Tables("M_CmmKomonsakiInfo")) = True Then Exit Sub
            If IsDBNull(dsData.Tables("M_HtsChihoBasicInfo")) = True Then Exit Sub
            ' Exits only when all four tables are empty at once; later code reads Rows(0) of each
            ' shared table.
            If dsData.Tables(myBaseTable).Rows.Count < 1 AndAlso dsData.Tables("M_HtsBasicInfo").Rows.Count < 1 _
            AndAlso dsData.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 AndAlso dsData.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 Then Exit Sub

            htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
            ' Only the first local-basic-info row is consulted, so one setting applies to every
            ' page.
            addressOutputKbn = NullReplace.NBool(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("AddressOutputKbn"))

            Dim row As DataRow = dsData.Tables(myBaseTable).Rows(currentPage)

            ' Copy label chosen by getTeishutsuValue from the report kind.
            Report.Text("WR-YOUTO", getTeishutsuValue(info.ReportSyurui))

            With row
                ' Takes the larger Shift_JIS byte length of the branch and head-office addresses
                ' so both are placed in the same size of field.
                LenSheitenAddress = sjis.GetByteCount(NullReplace.NStr(.Item("SheitenAddress")))
                If LenSheitenAddress < sjis.GetByteCount(NullReplace.NStr(.Item("HontenAddress"))) Then
                    LenSheitenAddress = sjis.GetByteCount(NullReplace.NStr(.Item("HontenAddress")))
                End If

                '行数定義
                Select Case LenSheitenAddress
                    Case Is <= 44
                        strLibrendo = "0"
                    Case 45 To 53
                        strLibrendo = "1"
                    Case Is >= 54
                        strLibrendo = "2"
                End Select

                '本社を出力するか（デフォルト：本社は出力しない）
                If NullReplace.NStr(.Item("HontenAddressJigyosyoRendo")).Trim = NullReplace.NStr(.Item("SheitenAddressJigyosyoRendo")).Trim Then
                    HontenflgUID = True
                Else
                    HontenflgUID = False
                End If

                Report.Text("WA-D070-000-Z-SEIRI-BAN", NullReplace.NStr(.Item("SeiriNumber")))  '整理№
                Report.Text("WA-D070-000-Z-ZIMUSYO", NullReplace.NStr(.Item("JimushoNumber")))  '事務所№
                Report.Text("WA-D070-000-Z-HOZIN-BAN", NullReplace.NStr(.Item("HojinNumber")))  '法人番号
                Report.Text("WA-D070-000-Z-SHINKOKU", NullReplace.NStr(.Item("ShinokuKbn")))    '申告区分

                ' The submission date is printed only when a Customize holder was passed and its
                ' year is not empty.
                If data IsNot Nothing Then
                    '提出年月日を出力せず(年以外)
                    If Not data.TeishutsuYear.Equals("") Then
                        '年号を出力する場合は年号を取得してセット
                        Dim GengoMei As String = Nothing
                        If Not String.IsNullOrEmpty(data.TeishutsuEra) Then
                            GengoMei = data.TeishutsuEra  '設定されているなら値を取得
                        Else
                            '設定されていなければ前年度を参照し、そこから計算にて求める
                            GengoMei = HtsReportCommon.GetDefaultTeishutsuEra()
                        End If
                        Report.Text("WA-D000-000-TG-MEI", GengoMei)
                        ' Year 1 of an era is printed as "元"; other years go through NRSetFormat
                        ' with "##" and width 2.
                        Report.Text("WA-D000-000-TYY", If(data.TeishutsuYear = 1, "元", HtsReportCommon.NRSetFormat(data.TeishutsuYear, "##", 2, False)))
                        ' The "##" format prints nothing for zero, so a missing month or day
                        ' leaves the field blank.
                        Report.Text("WA-D000-000-TMM", NullReplace.NInt(data.TeishutsuMonth).ToString("##"))
                        Report.Text("WA-D000-000-TDD", NullReplace.NInt(data.TeishutsuDay).ToString("##"))
                    End If
                End If

                '提出代表者所管分-税理士氏名
                Report.Text("WA-D070-000-ZEI-MEI", NullReplace.NStr(.Item("TeishutsuKenzeiName")))

                ' For electronic filing, blank destination codes are filled from the lookup only
                ' when exactly one destination matches. Zero or several matches leave them blank.
                If ReportCommonInfo.Instance.Etax = True Then

                    Dim tblTarget As DataSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, NullReplace.NStr(.Item("TodofukenCode")))
                    '地方公共団体コード　存在しない場合（deleteフラグがtrue）、含まない場合（0件）は自動設定を行わない
                    If NullReplace.NStr(.Item("EltaxChihoKokyoCode")) = "" Then
                        If tblTarget.Tables(0).Rows.Count = 1 Then
                            ' The code is written back into the DataSet row, so it stays set in
                            ' info.Data after this page.
                            .Item("EltaxChihoKokyoCode") = tblTarget.Tables(0).Rows(0).Item("Code")
                        End If
                    End If

                    '税務署等所管課コード
                    If NullReplace.NStr(.Item("EltaxZeimuJimushoCode")) = "" Then
                        If tblTarget.Tables(0).Rows.Count = 1 Then
                            .Item("EltaxZeimuJimushoCode") = tblTarget.Tables(0).Rows(0).Item("NarrowCode")
                        End If
                    End If
                End If

                ' Both destination codes are printed in both modes; on paper they are whatever the
                ' row already holds.
                Report.Text("EltaxChihoKokyoCode", NullReplace.NStr(.Item("EltaxChihoKokyoCode"))) '地方公共団体コード
                Report.Text("EltaxZeimuJimushoCode", NullReplace.NStr(.Item("EltaxZeimuJimushoCode"))) '税務署等所管課コード
            End With
            With dsData.Tables("M_CmmKomonsakiInfo").Rows(0)
                Report.Text("HojinNumber", NullReplace.NStr(.Item("HojinNumber"))) '法人№

                ' Client address fields are used only when the row-based address output is off.
                If addressOutputKbn = False Then
                    '法人所在地：本店所在地
                    If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                        If NullReplace.NBool(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiAddress2Kbn")) = False Then
                            Report.Text("HojinNozeichiAddress", NullReplace.NStr(.Item("Address1")) + NullReplace.NStr(.Item("Address2")))
                        Else
                            Report.Text("HojinNozeichiAddress", NullReplace.NStr(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiAddress2")))
                        End If
                    Else
                        Report.Text("WA-B000-000-N-ZYUSYO-O", NullReplace.NStr(.Item("Address1"))) '納税地住所１
                        Report.Text("WA-B000-000-N-ZYUSYO-U", NullReplace.NStr(.Item("Address2"))) '納税地住所２
                    End If
                End If
            End With

            Dim UserRow As DataRow = row

            ' For electronic filing the branch location is printed only when it differs from the
            ' head office. It comes from the matching office record when address output is off,
            ' and from the row's SheitenAddress when it is on.
            If ReportCommonInfo.Instance.Etax = True Then
                '本店所在地（eltax)
                If HontenflgUID = False Then
                    If addressOutputKbn = False Then
                        Dim mJigyosho = (From r In htsjigyosho.M_HtsJigyoshoInfo Where NullReplace.NStr(r.Item("ShichosonCode")).Substring(0, 2) = NullReplace.NStr(UserRow.Item("TodofukenCode"))).FirstOrDefault
                        If mJigyosho IsNot Nothing Then
                            Report.Text("WA-C000-001-SYOZAICHI", NullReplace.NStr(mJigyosho("Todoufuken")) _
                                        + NullReplace.NStr(mJigyosho("Shichoson")) _
                                        + NullReplace.NStr(mJigyosho("Address")))
                        End If
                    Else
                        Report.Text("WA-C000-001-SYOZAICHI", NullReplace.NStr(UserRow.Item("SheitenAddress")))  '所在地
                    End If
                End If

                ' The head-office address is printed in every electronic-filing page, whether or
                ' not it equals the branch.
                Report.Text("WA-C000-000-HONSYA-ADR", NullReplace.NStr(UserRow.Item("HontenAddress"))) '本社所在地
            Else
                ' On paper the branch address is written only when address output is on, into the
                ' field size chosen by strLibrendo; for example 50 bytes goes to "-2".
                If addressOutputKbn = True Then
                    Dim strSheitenAddress = NullReplace.NStr(UserRow.Item("SheitenAddress"))  '所在地
                    Select Case strLibrendo
                        Case "0" : Report.Text("WA-C000-001-SYOZAICHI", strSheitenAddress)
                        Case "1" : Report.Text("WA-C000-001-SYOZAICHI-2", strSheitenAddress)
                        Case "2" : Report.Text("WA-C000-001-SYOZAICHI-3", strSheitenAddress)
                    End Select
                End If

                ' The "(本社)" label and the head-office address below share this condition: address
                ' output on and the addresses differ.
                If addressOutputKbn = True AndAlso HontenflgUID = False Then
                    Report.Text("WR-HONSYA", "(本社)")
                End If

                If addressOutputKbn = True AndAlso HontenflgUID = False Then
                    Dim strHontenAddress = NullReplace.NStr(UserRow.Item("HontenAddress"))  '本社所在地
                    Select Case strLibrendo
                        Case "0" : Report.Text("WA-C000-000-HONSYA-ADR", strHontenAddress)
                        Case "1" : Report.Text("WA-C000-000-HONSYA-ADR-2", strHontenAddress)
                        Case "2" : Report.Text("WA-C000-000-HONSYA-ADR-3", strHontenAddress)
                    End Select
                End If
            End If

            With dsData.Tables("M_CmmKomonsakiInfo").Rows(0)
                '納税地住所（納税地住所出力＝False)

                If ReportCommonInfo.Instance.Etax = True OrElse (ReportCommonInfo.Instance.Etax = False And addressOutputKbn = False) Then
                    If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") OrElse (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NullReplace.NBool(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2Kbn")) = False) Then
                        Report.Text("WR-TEL-01", NullReplace.NStr(.Item("Tel1")))  '電話番号１
                    Else
                        Report.Text("WR-TEL-01", NullReplace.NStr(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2")))  '電話番号１
                    End If
                End If
            End With
            '納税者情報についての移し込み
            Dim RowData As DataRow = dsData.Tables(myBaseTable).Rows(currentPage)

            Dim strDaihyoshaName As String
            Dim strDaihyoshaFurigana As String
            Dim strJigyoShumoku As String

            '法人所在地：電話番号
            With RowData
                ' When NozeichiTelKbn is off, the "Rendo" suffix makes the three phone parts come
                ' from the linked columns, such as NozeichiTelShigaiRendo, instead of the directly
                ' entered ones.
                Dim TelkbnContains As Boolean = NullReplace.NBool(.Item("NozeichiTelKbn"))
                Dim addRetuName As String = ""
                If TelkbnContains = False Then
                    addRetuName = "Rendo"
                End If
                Dim NozeichiTelShigai As String = NullReplace.NStr(.Item("NozeichiTelShigai" + addRetuName))
                Dim NozeichiTelShina As String = NullReplace.NStr(.Item("NozeichiTelShinai" + addRetuName))
                Dim NozeichiTelBango As String = NullReplace.NStr(.Item("NozeichiTelBango" + addRetuName))


                ' The second phone follows the same rules as the branch address: for electronic
                ' filing only when the offices differ, from the office record or the row, and on
                ' paper only when address output is on.
                If ReportCommonInfo.Instance.Etax = True Then
                    '本社所在地（eltax)
                    If HontenflgUID = False Then
                        If addressOutputKbn = False Then
                            Dim mJigyosho = (From r In htsjigyosho.M_HtsJigyoshoInfo Where NullReplace.NStr(r.Item("ShichosonCode")).Substring(0, 2) = NullReplace.NStr(UserRow.Item("TodofukenCode"))).FirstOrDefault
                            If mJigyosho IsNot Nothing Then
                                Report.Text("WR-TEL-02", NullReplace.NStr(mJigyosho.Item("Tel")))
                            End If
                        Else
                            ' The parts are joined with hyphens, for example "03", "1234" and
                            ' "5678" give "03-1234-5678"; empty parts still leave the hyphens.
                            Report.Text("WR-TEL-02", NozeichiTelShigai + "-" + NozeichiTelShina + "-" + NozeichiTelBango)
                        End If
                    End If
                Else
                    If addressOutputKbn = True Then
                        Report.Text("WR-TEL-02", NozeichiTelShigai + "-" + NozeichiTelShina + "-" + NozeichiTelBango)
                    End If
                End If

                'ふりがな
                Dim FuriganaKbn As Boolean = NullReplace.NBool(.Item("HojinFuriganaKbn"))
                Dim strFirigana As String
                If FuriganaKbn = True Then
                    strFirigana = StrConv(NullReplace.NStr(.Item("HojinFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana)  '法人ふりがな
                Else
                    strFirigana = StrConv((NullReplace.NStr(dsData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiNameFurigana"))), VbStrConv.Wide Or VbStrConv.Hiragana)  '顧問先フリガナを設定
                End If
                Report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", strFirigana)

                '法人名
                Dim NameKbn As Boolean = NullReplace.NBool(.Item("HojinNameKbn"))
                Dim strHojinName As String
                If NameKbn = True Then
                    strHojinName = NullReplace.NStr(.Item("HojinName"))
                Else
                    strHojinName = NullReplace.NStr(dsData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                End If
                Report.Text("WA-B000-000-H-MEI", strHojinName)

                '代表者フリガナ
                Dim DFuriganaKbn As Boolean = NullReplace.NBool(.Item("DaihyoshaFuriganaKbn"))
                If DFuriganaKbn = True Then
                    strDaihyoshaFurigana = StrConv(NullReplace.NStr(.Item("DaihyoshaFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana)  '代表者フリガナ
                Else
                    strDaihyoshaFurigana = StrConv(NullReplace.NStr(dsData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaNameFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana)  '代表者フリガナ
                End If

                '代表者名
                Dim DNameKbn As Boolean = NullReplace.NBool(.Item("DaihyoshaNameKbn"))
                If DNameKbn = True Then
                    strDaihyoshaName = NullReplace.NStr(.Item("DaihyoshaName"))
                Else
                    strDaihyoshaName = NullReplace.NStr(dsData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaName"))
                End If

                ' Paper only: DaihyoshaNameOutputKbn "0" always blanks the representative name,
                ' "2" blanks it only when the addresses matched, and "1" or any other value keeps
                ' it.
                If ReportCommonInfo.Instance.Etax = True Then
                Else
                    '事業所の代表者名出力区分
                    Select Case NullReplace.NStr(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("DaihyoshaNameOutputKbn"))
                        Case "2" '2:通常出力しない
                            If HontenflgUID = True Then
                                strDaihyoshaName = ""
                            End If
                        Case "1"
                        Case "0"
                            strDaihyoshaName = ""
                    End Select
                End If

                '代表者名
                If ReportCommonInfo.Instance.Etax = True Then
                    Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", strDaihyoshaFurigana)  '代表者フリガナ
                    Report.Text("WA-B000-000-DC-SHIMEI", strDaihyoshaName)    '代表者名
                Else
                    ' Both representative fields use the plain variant only when the trimmed
                    ' furigana fits 36 bytes and the name fits 18 bytes; otherwise both switch to
                    ' "-S". For example, a 10-character full-width name is 20 bytes and goes to
                    ' "-S".
                    If sjis.GetByteCount(RTrim(strDaihyoshaFurigana)) <= 36 AndAlso sjis.GetByteCount(RTrim(strDaihyoshaName)) <= 18 Then
                        Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", strDaihyoshaFurigana)  '代表者フリガナ
                    Else
                        Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", strDaihyoshaFurigana)  '代表者フリガナ
                    End If
                    '代表者名が無い時には出力しない
                    If strDaihyoshaName <> "" Then
                        If sjis.GetByteCount(RTrim(strDaihyoshaFurigana)) <= 36 AndAlso sjis.GetByteCount(RTrim(strDaihyoshaName)) <= 18 Then
                            Report.Text("WA-B000-000-DC-SHIMEI", strDaihyoshaName)    '代表者名
                        Else
                            Report.Text("WA-B000-000-DC-SHIMEI-S", strDaihyoshaName)    '代表者名
                        End If
                    End If
                End If

                '事業の種目
                Dim JigyoKbn As Boolean = NullReplace.NBool(.Item("JigyoShumokuKbn"))
                If JigyoKbn = True Then
                    strJigyoShumoku = NullReplace.NStr(.Item("JigyoShumoku"))  '事業の種目
                Else
                    strJigyoShumoku = NullReplace.NStr(dsData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("JigyoShumoku"))  '顧問先の事業内容を設定する
                End If
                Report.Text("WA-B000-000-GYOSYU", strJigyoShumoku)  '業種
            End With

            '資本金等の額
            Dim sData As DataTable = dsData.Tables("M_HtsBasicInfo")
            ' Thirteen '#' characters; with an empty zeroVal SetMoneyValue uses this format
            ' unchanged.
            Dim strBuffer As String = New String("#", 13)
            '一行目
            SetMoneyValue(Report, "Shihonkin", dsData.Tables("M_CmmKomonsakiInfo").Rows(0), strBuffer, "", "WA-D170-000-SINKOKU-ZEN")
            '二行目
            '前期末資本金額
            SetMoneyValue(Report, "ZenkiShisanUnder", sData.Rows(0), strBuffer, "", "WA-D000-000-SHIHONKIN")

            '前期末資本金加算
            SetMoneyValue(Report, "ZenKimatsuShihonGassan", sData.Rows(0), strBuffer, "")

            '前期末資本金計
            SetMoneyValue(Report, "ZenkiShisanTotal", sData.Rows(0), strBuffer, "")
            sData = Nothing

            '計理士及び補助者氏名（フリガナ）
            With RowData
                ' The accounting person's furigana and name fall back to the first row of the
                ' client's accounting-staff table, and stay empty when that table has no rows.
                Dim FuriganaKbn As Boolean = NullReplace.NBool(.Item("KeiriSekininshaFuriganaKbn"))
                Dim strFirigana As String = String.Empty
                If FuriganaKbn = True Then
                    strFirigana = StrConv(NullReplace.NStr(.Item("KeiriSekininshaFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana)
                Else
                    If tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                        strFirigana = StrConv(tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana, VbStrConv.Wide Or VbStrConv.Hiragana)
                    End If
                End If

                '事業所の計理責任者名
                Dim NameKbn As Boolean = NullReplace.NBool(.Item("KeiriSekininshaNameKbn"))
                Dim strHojinName As String = String.Empty
                If NameKbn = True Then
                    strHojinName = NullReplace.NStr(.Item("KeiriSekininshaName"))
                Else
                    If tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                        strHojinName = tblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
                    End If
                End If

                ' The paper-only blanking rules are the same as for the representative name, but
                ' driven by KeiriSekininshaOutputKbn.
                If ReportCommonInfo.Instance.Etax = True Then
                Else
                    '事業所の計理責任者名出力区分
                    Select Case NullReplace.NStr(dsData.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KeiriSekininshaOutputKbn"))
                        Case "2" '2:通常出力しない
                            If HontenflgUID = True Then
                                strHojinName = ""
                            End If
                        Case "1"
                        Case "0"
                            strHojinName = ""
                    End Select
                End If

                If ReportCommonInfo.Instance.Etax = True Then
                    Report.Text("KeiriSekininshaFurigana", strFirigana)
                    Report.Text("WA-B000-000-C-KEIRI", strHojinName)
                Else
                    ' Unlike the representative, the furigana is skipped when empty. The 36/18
                    ' byte test again picks plain or "-S" for both fields together.
                    If strFirigana <> "" Then
                        If sjis.GetByteCount(RTrim(strFirigana)) <= 36 AndAlso sjis.GetByteCount(RTrim(strHojinName)) <= 18 Then
                            Report.Text("KeiriSekininshaFurigana", strFirigana)
                        Else
                            Report.Text("KeiriSekininshaFurigana-S", strFirigana)
                        End If
                    End If
                    '計理責任者名が無い時には出力しない
                    If strHojinName <> "" Then
                        If sjis.GetByteCount(RTrim(strFirigana)) <= 36 AndAlso sjis.GetByteCount(RTrim(strHojinName)) <= 18 Then
                            Report.Text("WA-B000-000-C-KEIRI", strHojinName)
                        Else
                            Report.Text("WA-B000-000-C-KEIRI-S", strHojinName)
                        End If
                    End If
                End If
            End With


            '当年度　事業の期間
            nendoValue = getJigyoNendoValue(UserContext.Komonsaki.FromJigyoNendo)
            setNendoValue(Report, "WA-B000-000-ZGYO-Z", nendoValue)
            '当年度　事業の期間
            nendoValue = getJigyoNendoValue(UserContext.Komonsaki.ToJigyoNendo)
            setNendoValue(Report, "WA-B000-000-ZGYO-I", nendoValue)

            With RowData
                'a
                SetMoneyValue(Report, "TominzeiZennenHojinwari", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
                'b
                SetMoneyValue(Report, "TominzeiYoteiShinkoku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
                'c
                SetMoneyValue(Report, "TominzeiShuseiToukiHojinzei", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
                'd
                SetMoneyValue(Report, "TominzeiNoufuHojinzei", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
                '④×⑥
                'e-1
                Report.Text("TominzeiKintowariTsukisu", HtsReportCommon.NRSetFormat(NullReplace.NInt(.Item("TominzeiKintowariTsukisu")), "##", 2, False))
                'e-2
                SetMoneyValue(Report, "TominzeiKintowariCalc", info.Data.Tables(myBaseTable).Rows(currentPage), "##,###,###,###", "")
                'e
                SetMoneyValue(Report, "TominzeiKintowariKingaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
                'f
                SetMoneyValue(Report, "TominzeiNoufuGaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            End With
            'g
            SetMoneyValue(Report, "JigyoZeigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            '●内訳書
            'a
            SetMoneyValue(Report, "D1ShotokuWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            'b
            SetMoneyValue(Report, "D1FukakachiWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            'c
            SetMoneyValue(Report, "D1ShihonWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            'd
            Report.Text("D1ShunyuWarigaku", HtsReportCommon.NRSetFormat(CDec(0), "##########00", 15, True))

            '(3)の金額）
            'a
            SetMoneyValue(Report, "D3ShotokuWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            'b
            SetMoneyValue(Report, "D3FukakachiWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            'c
            SetMoneyValue(Report, "D3ShihonWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            'd
            SetMoneyValue(Report, "D3ShunyuWarigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")

            'h
            SetMoneyValue(Report, "ZenJigyonendoChihozeiTokubetsu", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")

            'i
            SetMoneyValue(Report, "Tokubetsuzeigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")

            'j
            SetMoneyValue(Report, "YoteiShinkokuZeigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")

            'k
            SetMoneyValue(Report, "ShuseiJigyozeigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")

            'l
            SetMoneyValue(Report, "NoufuJigyozeigaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "00")
            '徴収猶予税額
            SetMoneyValue(Report, "ChoshuYuyoZeiGaku", info.Data.Tables(myBaseTable).Rows(currentPage), "############", "")

            '中間申告対象事業年度期間
            With dsData.Tables("M_HtsBasicInfo").Rows(0)
                ' The interim period fields are filled only for non-null dates from the first
                ' basic-info row; a null date leaves them unwritten.
                If Not IsDBNull(.Item("ChukanCalcDateFrom")) Then
                    Dim jigyoNendoList = getJigyoNendoValue(CDate(.Item("ChukanCalcDateFrom")))
                    setNendoValue(Report, "WA-B000-000-C-Z", jigyoNendoList)
                End If
                If Not IsDBNull(.Item("ChukanCalcDateTo")) Then
                    Dim jigyoNendoList = getJigyoNendoValue(CDate(.Item("ChukanCalcDateTo")))
                    setNendoValue(Report, "WA-B000-000-C-I", jigyoNendoList)
                End If
            End With

            '前回予定申告対象事業期間
            With RowData
                ' The previous period passes a separate era field name, so the era goes to a field
                ' that does not follow the base-name pattern.
                If Not IsDBNull(.Item("ZennendoFrom")) Then
                    Dim ZennendoFromList = getJigyoNendoValue(CDate(.Item("ZennendoFrom")))
                    setNendoValue(Report, "WA-D000-000-ZGYO-Z", ZennendoFromList, "WA-D000-000-C-ZG-MEI")
                End If
                If Not IsDBNull(.Item("ZennendoTo")) Then
                    Dim ZennendoFromList = getJigyoNendoValue(CDate(.Item("ZennendoTo")))
                    setNendoValue(Report, "WA-D000-000-ZGYO-I", ZennendoFromList, "WA-D000-000-C-IG-MEI")
                End If

                '備考
                Report.Text("Bikou", NullReplace.NStr(.Item("Bikou")))

                ' The office name comes from the row when HtsJimushoNameKbn is set, otherwise from
                ' the client utility. It is computed even when not printed, because the tax
                ' accountant layout below depends on whether it is empty.
                Dim jimushoName As String = If(NullReplace.NBool(.Item("HtsJimushoNameKbn")), NullReplace.NStr(.Item("HtsJimushoName")), FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
                If printJimushoName Then
                    Report.Text("JimushoName", jimushoName)
                End If

                ' Electronic filing prints the tax accountant name from the client utility
                ' regardless of printKanyoZeirishiName.
                If ReportCommonInfo.Instance.Etax = True Then
                    Report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(UserContext))
                Else
                    Dim kanyoZeirishiName As String = If(NullReplace.NBool(.Item("KanyoZeirishiNameKbn")), NullReplace.NStr(.Item("KanyoZeirishiName")), FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))
                    If printKanyoZeirishiName Then
                        Dim ViewLen As Integer = sjis.GetByteCount(kanyoZeirishiName)
                        ' With no office name, the standalone name fields are used; otherwise the
                        ' fields beside the office name. In both cases names over 30 Shift_JIS
                        ' bytes go to the second or "-S" variant.
                        If jimushoName = "" Then
                            If ViewLen <= 30 Then
                                Report.Text("WA-ZEIRISHIMEI-01", kanyoZeirishiName)
                            Else
                                Report.Text("WA-ZEIRISHIMEI-02", kanyoZeirishiName)
                            End If
                        Else
                            If ViewLen <= 30 Then
                                Report.Text("KanyoZeirishiName", kanyoZeirishiName)
                            Else
                                Report.Text("KanyoZeirishiName-S", kanyoZeirishiName)
                            End If
                        End If
                    End If
                End If
            End With

            'JimushoTel
            With dsData.Tables("M_CmmKomonsakiInfo").Rows(0)
                ' The tax accountant phone comes from the page row when KanyoZeirishiTelKbn is
                ' set, and otherwise from the client info.
                Dim kanyoZeirishiTel As String = If(NullReplace.NBool(dsData.Tables(myBaseTable).Rows(currentPage).Item("KanyoZeirishiTelKbn")), NullReplace.NStr(dsData.Tables(myBaseTable).Rows(currentPage).Item("KanyoZeirishiTel")), NullReplace.NStr(.Item("KanyoZeirishiTel")))
                If printKanyoZeirishiTel Then
                    Report.Text("WA-TEL", kanyoZeirishiTel)
                End If
            End With

            ' ShinkokuKbn "0" prints "予定" and "1" prints "修正予定"; any other value prints an empty
            ' label.
            If ReportCommonInfo.Instance.Etax = True Then
                Dim shinkokuFlg As String = String.Empty
                If NullReplace.NStr(dsData.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")).Equals("0") Then
                    shinkokuFlg = "予定"
                ElseIf NullReplace.NStr(dsData.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")).Equals("1") Then
                    shinkokuFlg = "修正予定"
                End If
                Report.Text("DEN-SHINKOKU-SHU", shinkokuFlg)
                ' Fiscal start and end in Western form, as the year followed by month and day
                ' formatted "00".
                setSeirekiJigyoNendoValue(Report, "ZGYMD", UserContext.Komonsaki.FromJigyoNendo)
                setSeirekiJigyoNendoValue(Report, "IGYMD", UserContext.Komonsaki.ToJigyoNendo)
                Report.Text("DEN-ZEI-TODOFUKEN-CD", NullReplace.NStr(dsData.Tables(myBaseTable).Rows(currentPage).Item("TodofukenCode")))
                Report.Text("DEN-ZEI-TODOFUKEN-NM", NullReplace.NStr(dsData.Tables(myBaseTable).Rows(currentPage).Item("TodofukenName")))
            End If
        End Sub

        '提出用、提出用控、控用の設定を返す
        Private Function getTeishutsuValue(kbn As ReportSyurui) As String
            Dim ret As String
            ret = "提出用写"

            Select Case kbn
                Case ReportSyurui.Teishutsuyou
                    ret = "提出用"
                Case ReportSyurui.JimushoKeepData
                    ret = "事務所控用"
                Case ReportSyurui.KeepData
                    ret = "控用"
            End Select

            Return ret
        End Function

        ''' <summary>
        ''' 事業年度に紐づく値をリストにして返す
        ''' </summary>
        ''' <param name="jigyoNendo">事業年度</param>
        ''' <param name="eraMidFlg">年号１文字</param>
        ''' <returns>年度情報</returns>
        ''' <remarks></remarks>
        Private Function getJigyoNendoValue(ByVal jigyoNendo As Date, Optional ByVal eraMidFlg As Boolean = False) As List(Of String)
            Dim setFormat As String
            Dim ret As New List(Of String)
            ret.Add("")
            ret.Add("")
            ret.Add("")
            ret.Add("")

            Dim hts As DateUtil = New DateUtil
            setFormat = "##"

            If (IsDBNull(jigyoNendo) = False AndAlso IsNothing(jigyoNendo) = False) Then
                Dim buf As JapaneseEra = hts.ToJapaneseEra(jigyoNendo)

                If IsNothing(buf) = False Then
                    ' eraMidFlg keeps only the first character of the era name.
                    If eraMidFlg = True Then
                        '平成→平
                        ret(0) = buf.Era.Substring(0, 1)
                    Else
                        '平成
                        ret(0) = buf.Era
                    End If
                End If

                ' Year 1 of an era is shown as "元". Other parts use "##", so month 4 prints "4"
                ' without padding.
                If buf.Year = 1 Then
                    ret(1) = "元"
                Else
                    ret(1) = buf.Year.ToString(setFormat)
                End If

                ret(2) = buf.Month.ToString(setFormat)
                ret(3) = buf.Day.ToString(setFormat)
            End If

            ' Returns a new list built from ret.
            Return ret.ToList()
        End Function

        '年度関連をセットする
        Private Sub setNendoValue(ByVal report As EngineBase, ByVal baseObjectName As String, ByVal nendoList As List(Of String), Optional ByVal eraBaseObjectName As String = "")
            '年号
            If eraBaseObjectName.Length = 0 Then
                report.Text(baseObjectName + "G-MEI", nendoList(0))
            Else
                report.Text(eraBaseObjectName, nendoList(0))
            End If

            '年,月,日
            report.Text(baseObjectName + "YY", nendoList(1))
            report.Text(baseObjectName + "MM", nendoList(2))
            report.Text(baseObjectName + "DD", nendoList(3))
        End Sub

        '西暦設定用
        Private Sub setSeirekiJigyoNendoValue(ByVal report As EngineBase, ByVal baseObjectName As String, ByVal nendDate As Date)
            report.Text("DEN-SEIREKI-" + baseObjectName, HtsReportCommon.NRSetFormat(nendDate.Year, "####", 4, False) & _
                                                         HtsReportCommon.NRSetFormat(nendDate.Month, "00", 2, False) & _
                                                         HtsReportCommon.NRSetFormat(nendDate.Day, "00", 2, False))
        End Sub

        ''' <summary>
        ''' Prints the row column targetObjectName as a formatted amount, to printColName when
        ''' given, otherwise to a field with the column's name.
        ''' </summary>
        Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow, _
                          Optional ByVal format As String = "############", Optional ByVal zeroVal As String = "", Optional ByVal printColName As String = "")
            Dim formatBuf As String = format
            Dim colName As String = If(printColName.Length > 0, printColName, targetObjectName)

            ' zeroVal replaces the same number of trailing '#': "############" with "00" becomes
            ' "##########00".
            If zeroVal.Length > 0 Then
                formatBuf = formatBuf.Substring(0, formatBuf.Length - zeroVal.Length)
                formatBuf &= zeroVal
            End If
            ' The field width passed is the format length plus two, 14 for the twelve-character
            ' formats used here.
            report.Text(colName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow.Item(targetObjectName)), formatBuf, formatBuf.Length + 2, True))
        End Sub

        ''' <summary>
        ''' Sets the three print flags used for the office name, tax accountant name and phone
        ''' fields. The settings data is fetched only once per instance.
        ''' </summary>
        Private Sub GetPrintUmu(ByVal customInfo As Data2025.HtsReportDataHolderData, ByVal info As OutputInfoItem)

            '印刷項目設定データを取得
            If printItemResult Is Nothing Then
                '印刷項目設定データを取得
                Dim uks As New ArrayList
                Dim ugw As New FwkPrintItemSettingLogicGW
                uks.Add("HtsYoteiDofukenSono2")

                printItemResult = ugw.GetPrintItemSetting(UserContext, uks)
            End If

            '集合出力モード(1)(法人/予定法人)
            Dim keizokuFlg As Boolean
            ' Submission, yearly, data-only and settings kinds pass True to PrintUmu and keep-copy
            ' kinds pass False; any other kind keeps the Boolean default False.
            Select Case info.ReportSyurui
                Case ReportSyurui.Teishutsuyou, ReportSyurui.JigyoNenbetu, ReportSyurui.OnlyData, ReportSyurui.SetteiToroku
                    keizokuFlg = True
                Case ReportSyurui.KeepData, ReportSyurui.JimushoKeepData
                    keizokuFlg = False
            End Select

            ' Stored settings are consulted only when a Customize holder with PrintKbn set was
            ' passed; otherwise all three items print.
            If customInfo IsNot Nothing AndAlso customInfo.PrintKbn = True Then
                '事務所
                printKanyoZeirishiName = printItemResult.PrintUmu(ClassName, "KanyoZeirishi", keizokuFlg)
                printJimushoName = printItemResult.PrintUmu(ClassName, "JimushoName", keizokuFlg)
                printKanyoZeirishiTel = printItemResult.PrintUmu(ClassName, "KanyoZeirishiTel", keizokuFlg)
            Else
                printKanyoZeirishiName = True
                printKanyoZeirishiTel = True
                printJimushoName = True
            End If

        End Sub


    End Class
End Namespace

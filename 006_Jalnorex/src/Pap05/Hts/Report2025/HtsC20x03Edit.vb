Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.Text

Namespace Pap05.Hts.Report2025
''' <summary>
''' HtsC20x03Edit fills one printed form per row of M_HtsC20x03. OutputEdit opens the form, sets
''' layers and positions, and then calls EditDataSet. EditDataSet reads the row at CurrentPage, the
''' detail rows that share its ShikuchosonCode, and the first row of several supporting tables.
''' GetPrintUmu runs at the start of each EditDataSet call and sets the flags that control the
''' office-name and adviser blocks.
''' </summary>
<ClassVersionAttribute("11.4.1")>
Public Class HtsC20x03Edit
    Inherits HtsEditBase

    ''' <summary>
    ''' This key names the settings inside the fetched result. It is separate from the
    ''' "HtsYoteiC20x03" item-list name that GetPrintUmu sends to the gateway, so changing one does
    ''' not change the other.
    ''' </summary>
    Private Const ClassName As String = "HtsC20x03Edit"

    ''' <summary>
    ''' Row index shared with EditDataSet, which has no row parameter. OutputEdit sets it before
    ''' each call, and EditDataSet reads it to pick the M_HtsC20x03 row, including the adviser phone
    ''' switch near the end.
    ''' </summary>
    Private CurrentPage As Integer = 0

    ''' <summary>
    ''' 本社、支社住所を表示する場合、True
    ''' </summary>
    ''' <remarks></remarks>
    Private AddressOutputKbn As Boolean = False

    ''' <summary>
    ''' 関与税理士名称を表示する場合、True
    ''' </summary>
    ''' <remarks></remarks>
    Private PrintKanyoZeirishiName As Boolean = True

    ''' <summary>
    ''' 関与税理士電話番号を表示する場合、True
    ''' </summary>
    ''' <remarks></remarks>
    Private PrintKanyoZeirishiTel As Boolean = True

    '事務所名を表示する場合、True
    Private printJimushoName As Boolean = True

    '2141 Add Start
    Private TblCmmKomonsakiKeiriTantosha As New CmmKomonsakiKeiriTantoshaData
    '2141 Add End

    '帳票印字情報
    Private printItemResult As PrintItemSettingResultData = Nothing
    ''' <summary>
    ''' 帳票の編集を行う
    ''' </summary>
    ''' <param name="Report">帳票エンジンオブジェクト</param>
    ''' <param name="info">帳票出力情報オブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase,
                            ByVal info As OutputInfoItem)
        ' The whole per-row loop sits inside this Try. A Pap05Exception raised while editing any
        ' row stops all later rows. A failure inside FormClose does not, because the inner Try
        ' swallows it.
        Try
            ' This is the same DataSet that EditDataSet reads again through info.Data. Tables
            ' merged or read here are therefore the ones each page sees.
            Dim ReportDataSet As DataSet
            ReportDataSet = info.Data

            ' This is an inclusive upper bound for the loop below, not a row count.
            Dim LastRowIndex As Integer = 0

            ' An empty table still leaves LastRowIndex at 0, so the loop runs once and one blank
            ' form is opened and closed. EditDataSet skips the row fields because it checks
            ' Rows.Count first.
            If ReportDataSet.Tables("M_HtsC20x03").Rows.Count - 1 < 0 Then
                LastRowIndex = 0
            Else
                ' For example, three rows give 2, so i runs 0, 1 and 2 and three pages are
                ' produced in table order.
                LastRowIndex = ReportDataSet.Tables("M_HtsC20x03").Rows.Count - 1
            End If
            ' 出力方式（0：地方税入力）を取得
            Dim ChihozeiOutputFlg As Boolean = NullReplace.NBool(ReportDataSet.Tables("M_HtsBasicInfo").Rows(0).Item("ChihoYoshikiSelectKbn")) = False
            '2141 Add Start
            TblCmmKomonsakiKeiriTantosha.Merge(ReportDataSet.Tables("M_CmmKomonsakiKeiriTantosha"))
            '2141 Add End

            For i As Integer = 0 To LastRowIndex
                '行カウントをクラス変数に設定する。
                CurrentPage = i

                ' The address-sticker kind uses its own form, and every other kind shares
                ' HTCYK300. A form is opened and closed once per row, so each row becomes its own
                ' page.
                Select Case info.ReportSyurui
                    ' Only the address-sticker kind maps to HTCYK301. My_Number, Tekiyo, Hikae and
                    ' every other kind fall to Case Else.
                    Case ReportSyurui.AtenaSticker
                        Report.FormOpen("HTCYK301", False)
                    Case Else
                        Report.FormOpen("HTCYK300", False)
                End Select

                '各レイヤを設定
                Report.LayerSet("A,B,C,D")

                '印字位置設定
                PositionSetting(Report, info)

                'データセット
                EditDataSet(Report, info)

                ' A failure in FormClose is swallowed so the remaining rows still print.
                Try
                    ' FormClose ends the page started by FormOpen above. It runs even when
                    ' EditDataSet left early through one of its Exit Sub paths, so such a row
                    ' still produces a page.
                    Report.FormClose()
                Catch ex As Exception

                End Try

            Next
        Catch ex As Pap05Exception
            ' Only Pap05Exception is wrapped here; any other exception propagates unchanged.
            Throw New Pap05DBException("帳票出力処理時にエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 帳票の編集を行う
    ''' </summary>
    ''' <param name="Report">帳票エンジンオブジェクト</param>
    ''' <param name="info">帳票出力情報オブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub EditDataSet(ByVal Report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase,
                            ByVal info As OutputInfoItem)

        ' CustomInfo stays Nothing when info.Customize is Nothing. GetPrintUmu treats Nothing as
        ' "print everything", and the submission-date block below is skipped for it.
        Dim CustomInfo As HtsReportDataHolderData
        ' This is created only after the early-exit checks pass. It converts the return-row dates,
        ' the fiscal-year dates and the interim-period dates into JapaneseEra values.
        Dim curDateUtil As DateUtil
        Dim ReportDataSet As DataSet
        ' The Text variables are scratch holders that are reused for unrelated fields further
        ' down, for example Text13, Text3, Text18 and Text21. Each value is written to the report
        ' before its variable is refilled, so moving a Report.Text call below a later assignment
        ' would print the wrong value.
        Dim Text1 As String
        Dim Text2 As String
        Dim Text3 As String
        Dim Text4 As String
        Dim Text5 As String
        Dim Text6 As String
        Dim Text7 As String
        Dim Text8 As String
        Dim Text9 As String
        Dim Text11 As String
        Dim Text12 As String
        Dim Text13 As String
        Dim Text14 As String
        Dim Text15 As String
        Dim Text16 As String
        Dim Text17 As String
        Dim Text18 As String
        Dim Text19 As String
        Dim Text20 As String
        Dim Text21 As String
        Dim Text22 As String
        Dim Text23 As String
        Dim Text24 As String
        Dim Text25 As String
        Dim Text26 As String
        Dim Text27 As String
        Dim Text28 As String
        ' In most amount blocks the odd-numbered WarigakuGaku holds the non-negative text and the
        ' next even one holds the "△" text. WarigakuGaku1, WarigakuGaku14 and WarigakuGaku15 are
        ' filled again later for other fields.
        Dim WarigakuGaku1 As String
        Dim WarigakuGaku2 As String
        Dim WarigakuGaku3 As String
        Dim WarigakuGaku4 As String
        Dim WarigakuGaku5 As String
        Dim WarigakuGaku6 As String
        Dim WarigakuGaku7 As String
        Dim WarigakuGaku8 As String
        Dim WarigakuGaku9 As String
        Dim WarigakuGaku10 As String
        Dim WarigakuGaku11 As String
        Dim WarigakuGaku12 As String
        Dim WarigakuGaku13 As String
        Dim WarigakuGaku14 As String
        Dim WarigakuGaku15 As String
        Dim WarigakuGaku18 As String
        ' Date1 and Date2 each carry Era, Year, Month and Day. They are reassigned for each date
        ' pair, so each block must finish printing before the next conversion.
        Dim Date1 As JapaneseEra
        Dim Date2 As JapaneseEra
        ' This holds the larger Shift_JIS byte length of the two addresses. It decides strAddress.
        Dim bytcount As Integer
        Dim enc As System.Text.Encoding
        ' This stays empty when M_HtsC20x03 has no rows. The detail loop then prints only detail
        ' rows whose trimmed ShikuchosonCode is also empty.
        Dim ShikuchosonCode As String = ""
        Dim strDairyoshaName As String
        ' This counts the matching detail rows and supplies the numeric suffix of their field
        ' names.
        Dim LoopCount As Integer

        ' True means the head-office address and its "(本社)" label are suppressed, because the two
        ' linked divisions are equal.
        Dim HontenAddressFlg As Boolean = False

        ReportDataSet = info.Data

        ' This becomes "0" or "1" once the return row is read. If it stays empty, neither address
        ' Select below writes anything.
        Dim strAddress As String = ""
        bytcount = 0

        'Shift_JISのエンコーディングの作成
        enc = System.Text.Encoding.GetEncoding("Shift_JIS")

        '印字要否パラメータを取得する
        If Not (IsNothing(info.Customize)) Then
            ' CType throws InvalidCastException if Customize holds any other type.
            CustomInfo = CType(info.Customize, HtsReportDataHolderData)
        End If
        ' This must run before any field is written. It sets the three print flags that the
        ' office-name, adviser-name and adviser-phone blocks read.
        Me.GetPrintUmu(CustomInfo, info)

        ' These are the five tables read later in this method. Any exit here happens before a
        ' single field is written, and OutputEdit still closes the form afterwards.
        If IsDBNull(ReportDataSet.Tables("M_HtsC20x03")) Or _
           IsDBNull(ReportDataSet.Tables("M_HtsBasicInfo")) Or _
           IsDBNull(ReportDataSet.Tables("M_HtsC20x03Meisai")) Or _
           IsDBNull(ReportDataSet.Tables("M_CmmKomonsakiInfo")) Or _
           IsDBNull(ReportDataSet.Tables("M_HtsChihoBasicInfo")) Then
            ' The form is still closed by OutputEdit, so this row yields a page with no data.
            Exit Sub
        Else
            ' The method exits only when all five tables are empty, because the conditions are
            ' joined with And.
            If ReportDataSet.Tables("M_HtsBasicInfo").Rows.Count < 1 And _
               ReportDataSet.Tables("M_HtsC20x03").Rows.Count < 1 And _
               ReportDataSet.Tables("M_HtsC20x03Meisai").Rows.Count < 1 And _
               ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 And _
               ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 Then
                ' As with the exit above, OutputEdit still closes the form, so a blank page
                ' results.
                Exit Sub
            End If
        End If

        '共通 分類0 START
        With ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0)
            '○会社住所
            '(0:通常 ,1:変更有)
            '参照：分類１
            If NullReplace.NBool(.Item("AddressOutputKbn")) Then
                ' The flag comes from the first basic-info row on every page. It is only ever set
                ' to True here, and it switches between the company's own address and phone and
                ' the client-master address and phone below.
                AddressOutputKbn = True
            End If

        End With
        '共通 分類0 END
        curDateUtil = New DateUtil()
        ' With no return rows, the whole return-row block is skipped. The detail loop, the
        ' client-master block, the fiscal-year dates and the basic-info block still run.
        If ReportDataSet.Tables("M_HtsC20x03").Rows.Count > 0 Then
            ' CurrentPage was set by OutputEdit just before this call, so each page reads its own
            ' return row.
            With ReportDataSet.Tables("M_HtsC20x03").Rows(CurrentPage)
                ' The longer of the branch and head-office addresses, counted in Shift_JIS bytes,
                ' picks one size for both address fields. Full-width characters count 2 bytes and
                ' half-width count 1. For example, 20 full-width characters are 40 bytes and use
                ' the normal field; 21 are 42 bytes and use the "-2" field.
                bytcount = enc.GetByteCount(NullReplace.NStr(.Item("ShitenAddress")))
                ' RTrim is not applied here, so trailing spaces in either address add to the byte
                ' count.
                If bytcount < enc.GetByteCount(NullReplace.NStr(.Item("HontenAddress"))) Then
                    bytcount = enc.GetByteCount(NullReplace.NStr(.Item("HontenAddress")))
                End If
                ' The two ranges cover every integer, so strAddress is always set once a return
                ' row exists.
                Select Case bytcount
                    Case Is <= 40
                        strAddress = "0"

                    Case Is >= 41
                        strAddress = "1"
                End Select
                '0105 Add Start
                ShikuchosonCode = NullReplace.NStr(.Item("ShikuchosonCode"))
                '0105 Add End

                ' 本社支社連動区分が同じ場合
                If NullReplace.NStr(.Item("HontenAddressJigyosyoRendo")).Trim = NullReplace.NStr(.Item("ShitenAddressJigyosyoRendo")).Trim Then
                    ' 本社所在地を印字しないためフラグをセット
                    HontenAddressFlg = True
                Else
                    ' 本社支社連動区分が異なる場合
                    HontenAddressFlg = False
                End If

                '○整理番号
                '参照：分類1
                Text27 = NullReplace.NStr(.Item("SeiriNumber"))
                ' These four values go to their fields as they are, with no size switch or number
                ' formatting.
                Report.Text("WA-D203-000-Z-SEIRI-BAN", Text27)

                '○事務所コード
                '参照：分類1
                Text21 = NullReplace.NStr(.Item("JimushoCode"))
                ' Text21 is filled again later for the foreign-tax-credit block, after this value
                ' has already been printed.
                Report.Text("WA-D203-000-Z-ZIMUSYO", Text21)

                Text4 = NullReplace.NStr(.Item("HojinNumber"))
                ' Text4 is refilled further down with JigyoShumoku, after the corporate number has
                ' been written here.
                Report.Text("WA-D203-000-Z-HOZIN-BAN", Text4)
                ' 0944 変更開始
                Text1 = NullReplace.NStr(.Item("ShinkokuKbn"))
                Report.Text("WA-D203-000-Z-SHINKOKU", Text1)
                ' 0944 変更終了

                '1752 Add Start
                If CustomInfo IsNot Nothing Then
                    ' When TeishutsuYear is empty, the era and the year, month and day fields of
                    ' the submission date are all left blank.
                    If Not CustomInfo.TeishutsuYear.Equals("") Then
                        If Not CustomInfo.TeishutsuYear.Equals("") Then
                            ' The era text comes from CustomInfo when one is supplied. Otherwise
                            ' the default from HtsReportCommon.GetDefaultTeishutsuEra is used.
                            Dim era As String
                            If Not String.IsNullOrEmpty(CustomInfo.TeishutsuEra) Then
                                era = CustomInfo.TeishutsuEra
                            Else
                                era = HtsReportCommon.GetDefaultTeishutsuEra
                            End If
                            Report.Text("WA-D000-000-TG-MEI", era)
                            ' Year 1 of an era prints as "元". Other years are right-aligned in two
                            ' characters, so 7 prints " 7".
                            If NullReplace.NInt(CustomInfo.TeishutsuYear) = 1 Then
                                Report.Text("WA-D000-000-TYY", "元")
                            Else
                                Report.Text("WA-D000-000-TYY", RSet(Format(NullReplace.NInt(CustomInfo.TeishutsuYear), "##"), 2))
                            End If
                            ' A "##" pattern has no zero placeholder, so a month of 0 formats to
                            ' an empty string and RSet pads it to two spaces. A month of 12 prints
                            ' "12".
                            Report.Text("WA-D000-000-TMM", RSet(Format(NullReplace.NInt(CustomInfo.TeishutsuMonth), "##"), 2))
                            ' The day follows the same rule: 5 prints " 5" and 0 prints two
                            ' spaces.
                            Report.Text("WA-D000-000-TDD", RSet(Format(NullReplace.NInt(CustomInfo.TeishutsuDay), "##"), 2))
                        End If
                    End If
                End If
                '1752 Add End

                '○提出先
                Text5 = NullReplace.NStr(.Item("TeishutsusakiName"))

                ' The submission destination name is printed whether or not AddressOutputKbn is
                ' set.
                Report.Text("WA-D203-000-ZEI-MEI", Text5)

                '○提出先電話番号
                If AddressOutputKbn Then
                    ' When NozeichiTelKbn is False, the three parts come from the linked Rendo
                    ' columns. When it is True, they come from the row's own phone columns.
                    If Not (NullReplace.NBool(.Item("NozeichiTelKbn"))) Then
                        Text8 = NullReplace.NStr(.Item("NozeichiTelShigaiRendo"))
                        Text9 = NullReplace.NStr(.Item("NozeichiTelShinaiRendo"))
                        Text7 = NullReplace.NStr(.Item("NozeichiTelBangoRendo"))
                    Else
                        Text8 = NullReplace.NStr(.Item("NozeichiTelShigai"))
                        Text9 = NullReplace.NStr(.Item("NozeichiTelShinai"))
                        Text7 = NullReplace.NStr(.Item("NozeichiTelBango"))
                    End If

                    ' The parts are joined with hyphens. For example, "011", "222" and "3333" give
                    ' "011-222-3333". If all three parts are empty, the field shows "--".
                    Text6 = Text8 & "-" & Text9 & "-" & Text7
                    ' This phone field is written only when the company-address flag is on.
                    ' Otherwise WR-TEL-01 in the client-master block carries the phone instead.
                    Report.Text("WR-TEL-02", Text6)
                End If

                '3045
                If Not NullReplace.NBool(.Item("HojinFuriganaKbn")) Then
                    ' When HojinFuriganaKbn is False, the reading comes from the first
                    ' M_CmmKomonsakiInfo row. StrConv with Wide Or Hiragana turns half-width or
                    ' katakana text into full-width hiragana before it is printed.
                    Text13 = StrConv(NullReplace.NStr(ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiNameFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, 0)
                Else
                    Text13 = StrConv(NullReplace.NStr(.Item("HojinFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, 0)
                End If
                Report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", Text13)
                ' The same HojinFuriganaKbn flag chooses the source for both the reading and the
                ' name, so they always come from the same table.
                If Not NullReplace.NBool(.Item("HojinFuriganaKbn")) Then
                    Text2 = NullReplace.NStr(ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                Else
                    Text2 = NullReplace.NStr(.Item("HojinName"))
                End If
                Report.Text("WA-B000-000-H-MEI", Text2)

                '3045
                '3044
                If Not NullReplace.NBool(.Item("DaihyoshaFuriganaKbn")) Then
                    ' The representative reading follows DaihyoshaFuriganaKbn, while the name
                    ' below follows DaihyoshaNameKbn. The reading and the name can therefore come
                    ' from different tables.
                    Text11 = StrConv(NullReplace.NStr(ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaNameFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, 0)
                Else
                    Text11 = StrConv(NullReplace.NStr(.Item("DaihyoshaFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, 0)
                End If
                '3044
                If Not NullReplace.NBool(.Item("DaihyoshaNameKbn")) Then
                    Text3 = NullReplace.NStr(ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows(0).Item("DaihyoshaName"))
                Else
                    Text3 = NullReplace.NStr(.Item("DaihyoshaName"))
                End If
                ' Output mode "0" blanks only the representative's name; the furigana still
                ' prints. "1", "2" and any other value keep the name.
                strDairyoshaName = NullReplace.NStr(ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0).Item("DaihyoshaNameOutputKbn"))
                Select Case strDairyoshaName
                    Case "2"

                    Case "1"

                    Case "0"
                        Text3 = ""
                End Select

                ' Both the furigana (up to 36 bytes, 18 full-width characters) and the name (up to
                ' 18 bytes, 9 full-width characters) must fit for the normal fields. If either is
                ' too long, both move to the "-S" fields so they print at the same size.
                If enc.GetByteCount(RTrim(Text11)) <= 36 AndAlso enc.GetByteCount(RTrim(Text3)) <= 18 Then
                    ' RTrim removes trailing spaces before counting, so padded values do not force
                    ' the "-S" fields. The reading is written even when it is empty.
                    Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", Text11)
                Else
                    Report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", Text11)
                End If
                ' The name is written only when it is not empty, so output mode "0" leaves both
                ' name fields untouched. The size test still counts the empty name as 0 bytes.
                If Text3 <> "" Then
                    If enc.GetByteCount(RTrim(Text11)) <= 36 AndAlso enc.GetByteCount(RTrim(Text3)) <= 18 Then
                        Report.Text("WA-B000-000-DC-SHIMEI", Text3)
                    Else
                        Report.Text("WA-B000-000-DC-SHIMEI-S", Text3)
                    End If
                End If


                '3044

                '●経理責任者フリガナ印字区分(0…UC情報印字、1…本票より印字)
                Dim KeiriSekininshaFuriganaKbn As Boolean = NullReplace.NBool(.Item("KeiriSekininshaFuriganaKbn"))
                ' This stays empty when the flag is False and the merged accountant table has no
                ' rows. The reading field is then not written at all.
                Dim KeiriSekininshaFuriganaSimei As String = String.Empty
                '●経理責任者フリガナ
                If KeiriSekininshaFuriganaKbn Then
                    ' When the flag is True, the reading comes from this return row and is
                    ' converted to full-width hiragana as the other readings are.
                    KeiriSekininshaFuriganaSimei = StrConv(NullReplace.NStr(.Item("KeiriSekininshaFurigana")), VbStrConv.Wide Or VbStrConv.Hiragana, 0)
                ElseIf 0 < TblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count Then
                    ' The merged accountant table is filled once in OutputEdit before the page
                    ' loop, so every page uses its first row here.
                    KeiriSekininshaFuriganaSimei = StrConv(TblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana, VbStrConv.Wide Or VbStrConv.Hiragana, 0)
                End If

                '●経理責任者名印字区分(0…UC情報印字、1…本票より印字)
                Dim KeiriSekininshaNameKbn As Boolean = NullReplace.NBool(.Item("KeiriSekininshaNameKbn"))
                Dim KeiriSekininshaNameSimei As String = String.Empty
                '●経理責任者名
                If KeiriSekininshaNameKbn Then
                    ' The name follows its own flag, KeiriSekininshaNameKbn, separately from the
                    ' reading flag above.
                    KeiriSekininshaNameSimei = NullReplace.NStr(.Item("KeiriSekininshaName"))
                ElseIf 0 < TblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count Then
                    ' The fallback takes the first row of the merged accountant table. When that
                    ' table is empty, the name stays empty.
                    KeiriSekininshaNameSimei = TblCmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
                End If

                ' Mode "0" blanks only the accountant's name, not the furigana. Any other value
                ' keeps it.
                Dim strKeiriSekininsha As String = NullReplace.NStr(ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KeiriSekininshaOutputKbn"))
                Select Case strKeiriSekininsha
                    Case "2"

                    Case "1"

                    Case "0"
                        KeiriSekininshaNameSimei = ""
                End Select

                ' The reading is written only when it is not empty. Both it and the name test both
                ' byte lengths, so they switch to the "-S" fields together. For example, a name of
                ' 10 full-width characters is 20 bytes and moves both.
                If KeiriSekininshaFuriganaSimei <> "" Then
                    If enc.GetByteCount(RTrim(KeiriSekininshaFuriganaSimei)) <= 36 AndAlso enc.GetByteCount(RTrim(KeiriSekininshaNameSimei)) <= 18 Then
                        Report.Text("KeiriSekininshaFurigana", KeiriSekininshaFuriganaSimei)
                    Else
                        Report.Text("KeiriSekininshaFurigana-S", KeiriSekininshaFuriganaSimei)
                    End If
                End If
                ' An empty name, including one blanked by output mode "0", writes nothing.
                If KeiriSekininshaNameSimei <> "" Then
                    If enc.GetByteCount(RTrim(KeiriSekininshaFuriganaSimei)) <= 36 AndAlso enc.GetByteCount(RTrim(KeiriSekininshaNameSimei)) <= 18 Then
                        Report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaNameSimei)
                    Else
                        Report.Text("WA-B000-000-C-KEIRI-S", KeiriSekininshaNameSimei)
                    End If
                End If

                ' False takes the business type from the client master; True uses this row's
                ' value.
                If Not NullReplace.NBool(.Item("JigyoShumokuKbn")) Then
                    Text4 = NullReplace.NStr(ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows(0).Item("JigyoShumoku"))
                Else
                    Text4 = NullReplace.NStr(.Item("JigyoShumoku"))
                End If

                ' Text4 held the corporate number earlier. That number is already printed by this
                ' point.
                Report.Text("WA-B000-000-GYOSYU", Text4)

                '共通 分類1 START
                If AddressOutputKbn Then
                    ' Text13 is reused here for the branch address, after the company reading was
                    ' printed.
                    Text13 = NullReplace.NStr(.Item("ShitenAddress"))

                    ' The branch address uses the same size that was chosen from the longer of the
                    ' two addresses.
                    Select Case strAddress
                        Case "0"
                            Report.Text("WA-C000-001-SYOZAICHI", Text13)
                        Case "1"
                            Report.Text("WA-C000-001-SYOZAICHI-2", Text13)
                    End Select
                End If

                ''○所在地
                ''参照：分類１
                If AddressOutputKbn AndAlso Not HontenAddressFlg Then
                    ' The "(本社)" label prints only when the head-office address itself prints
                    ' below, because both checks use the same two flags.
                    Report.Text("WR-HONSYA", "(本社)")
                End If
                If AddressOutputKbn Then
                    ' Text3 is reused for the head-office address, after the representative name
                    ' was already written.
                    Text3 = NullReplace.NStr(.Item("HontenAddress"))
                    If Not HontenAddressFlg Then
                        Select Case strAddress
                            Case "0"
                                Report.Text("WA-C000-000-HONSYA-ADR", Text3)
                            Case "1"
                                Report.Text("WA-C000-000-HONSYA-ADR-2", Text3)
                        End Select
                    End If
                End If
                '共通 分類1 END
                '提出用,控用

                Text25 = ""
                ' My_Number and any kind not listed leave Text25 empty.
                Select Case info.ReportSyurui
                    Case ReportSyurui.Tekiyo
                        Text25 = "提出用"

                    Case ReportSyurui.AtenaSticker
                        Text25 = ""

                    Case ReportSyurui.TeishutsuUtsushi
                        Text25 = "提出用写"

                    Case ReportSyurui.Hikae
                        Text25 = "控用"
                    Case ReportSyurui.JimushoHikae
                        Text25 = "事務所控用"

                End Select

                ' An empty label skips the field entirely, so stickers, My_Number and any unlisted
                ' kind show no usage label.
                If Not (Text25.Equals("")) Then
                    Report.Text("WR-YOUTO", Text25)
                End If


                '○前年実績中間納付確定法人税額
                '参照：分類1
                If NullReplace.NDec(.Item("ZennenHojinWarigaku")) >= 0 Then
                    ' Non-negative amounts go through RSetFormat with a width of 13. Negative
                    ' amounts take "△" plus the absolute value and no width padding. For example,
                    ' -5 formats to "△05", because "00" keeps at least two digits.
                    WarigakuGaku1 = RSetFormat(NullReplace.NDec(.Item("ZennenHojinWarigaku")), _
                                            "#########00", 13)
                    Report.Text("WA-D203-000-01", WarigakuGaku1)
                Else
                    WarigakuGaku2 = "△" & (NullReplace.NDec(.Item("ZennenHojinWarigaku")) * (-1)).ToString("#########00")
                    Report.Text("WA-D203-000-01", WarigakuGaku2)

                End If

                '○予定申告法人税額 
                '参照：分類1
                If NullReplace.NDec(.Item("YoteiShinkokuZeigaku")) >= 0 Then
                    ' This uses the same scheme as the previous amount: RSetFormat for zero or
                    ' more, and "△" plus the absolute value for less than zero.
                    WarigakuGaku3 = RSetFormat(NullReplace.NDec(.Item("YoteiShinkokuZeigaku")), _
                                            "#########00", 13)
                    Report.Text("WA-D203-000-02", WarigakuGaku3)
                Else
                    WarigakuGaku4 = "△" & (NullReplace.NDec(.Item("YoteiShinkokuZeigaku")) * (-1)).ToString("#########00")
                    Report.Text("WA-D203-000-02", WarigakuGaku4)

                End If

                '○修正申告法人税額 
                '参照：分類1
                If NullReplace.NDec(.Item("ShuseiShinkokuHojinzeiGaku")) >= 0 Then
                    ' The same sign split applies, with the same "#########00" pattern and a width
                    ' of 13.
                    WarigakuGaku5 = RSetFormat(NullReplace.NDec(.Item("ShuseiShinkokuHojinzeiGaku")), _
                                            "#########00", 13)
                    Report.Text("WA-D203-000-03", WarigakuGaku5)
                Else
                    WarigakuGaku6 = "△" & (NullReplace.NDec(.Item("ShuseiShinkokuHojinzeiGaku")) * (-1)).ToString("#########00")
                    Report.Text("WA-D203-000-03", WarigakuGaku6)

                End If

                '○既納税額1
                '参照：分類1
                If NullReplace.NDec(.Item("HojinzeiGaku")) >= 0 Then
                    ' The same sign split and pattern apply to HojinzeiGaku.
                    WarigakuGaku7 = RSetFormat(NullReplace.NDec(.Item("HojinzeiGaku")), _
                                            "#########00", 13)
                    Report.Text("WA-D203-000-04", WarigakuGaku7)
                Else
                    WarigakuGaku8 = "△" & (NullReplace.NDec(.Item("HojinzeiGaku")) * (-1)).ToString("#########00")
                    Report.Text("WA-D203-000-04", WarigakuGaku8)

                End If

                '○均等割月数
                '参照：分類1
                Text9 = RSetFormat(NullReplace.NDec(.Item("KintoWarigakuJimushoTsukisu")), _
                                            "##", 2)
                ' This month count has no negative branch and is formatted with "##" to a width of
                ' 2.
                Report.Text("WA-D203-000-5", Text9)

                '○均等割額計算対象金額
                '参照：分類1
                If NullReplace.NDec(.Item("KintoWarigakuKingaku")) >= 0 Then
                    ' The pattern adds thousands separators. For example, -1234567 prints
                    ' "△1,234,567".
                    WarigakuGaku9 = RSetFormat(NullReplace.NDec(.Item("KintoWarigakuKingaku")), _
                                            "##,###,###,###", 16)
                    Report.Text("WA-D203-000-06-1", WarigakuGaku9)
                Else
                    WarigakuGaku10 = "△" & (NullReplace.NDec(.Item("KintoWarigakuKingaku")) * (-1)).ToString("##,###,###,###")
                    Report.Text("WA-D203-000-06-1", WarigakuGaku10)

                End If

                '○均等割額(課税標準額に対する税額)
                '参照：分類1
                If NullReplace.NDec(.Item("KintoWarigakuKingakuTekiyou")) >= 0 Then
                    ' The same sign split applies here with the two-digit minimum pattern.
                    WarigakuGaku11 = RSetFormat(NullReplace.NDec(.Item("KintoWarigakuKingakuTekiyou")), _
                                            "#########00", 13)
                    Report.Text("WA-D203-000-06", WarigakuGaku11)
                Else
                    WarigakuGaku12 = "△" & (NullReplace.NDec(.Item("KintoWarigakuKingakuTekiyou")) * (-1)).ToString("#########00")
                    Report.Text("WA-D203-000-06", WarigakuGaku12)

                End If

                '○市町村民税
                '参照：分類1
                If NullReplace.NDec(.Item("Shichousonminzei")) >= 0 Then
                    ' The same rule applies: zero or more is right-aligned through RSetFormat, and
                    ' below zero gets the "△" prefix with no padding.
                    WarigakuGaku13 = RSetFormat(NullReplace.NDec(.Item("Shichousonminzei")), _
                                            "#########00", 13)
                    Report.Text("WA-D203-000-07", WarigakuGaku13)
                Else
                    WarigakuGaku14 = "△" & (NullReplace.NDec(.Item("Shichousonminzei")) * (-1)).ToString("#########00")
                    Report.Text("WA-D203-000-07", WarigakuGaku14)

                End If

                '事務所・事業所名称１
                If Not NullReplace.NBool(.Item("JimushoJigyoushoName1Kbn")) Then
                    ' When the flag is False, the name comes from the linked JigyosyoRendo column.
                    ' When it is True, it comes from JimushoJigyoushoName1.
                    Text18 = NullReplace.NStr(.Item("JimushoJigyoushoName1JigyosyoRendo"))
                Else
                    Text18 = NullReplace.NStr(.Item("JimushoJigyoushoName1"))
                End If
                ' The size test measures the row's own name entry, even when the linked name in
                ' Text18 is what gets printed. Up to 56 bytes (28 full-width characters) uses the
                ' normal field; longer uses the "L" field.
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NullReplace.NStr(.Item("JimushoJigyoushoName1"))) <= 56 Then
                    Report.Text("WA-D203-000-S-MEISYO-1", Text18)
                Else
                    Report.Text("WA-D203-000-S-MEISYO-1L", Text18)
                End If
                ' The address also chooses between the linked column and the row's own column by
                ' its own flag. It has no size switch.
                If Not NullReplace.NBool(.Item("JimushoJigyoushoAddress1Kbn")) Then
                    Text16 = NullReplace.NStr(.Item("JimushoJigyoushoAddress1JigyosyoRendo"))
                Else
                    Text16 = NullReplace.NStr(.Item("JimushoJigyoushoAddress1"))
                End If

                Report.Text("WA-D203-000-S-SYOZAI-1", Text16)
                ' The employee count uses "########" with a width of 8, and has no sign branch.
                Text22 = RSetFormat(NullReplace.NDec(.Item("JimushoJigyoushoJugyoin1")), _
                                         "########", 8)
                Report.Text("WA-D203-000-22-1", Text22)


                '事務所・事業所名称２
                If Not NullReplace.NBool(.Item("JimushoJigyoushoName2Kbn")) Then
                    ' The second office repeats the first office's rules. The size test again
                    ' measures JimushoJigyoushoName2 rather than the printed Text23.
                    Text23 = NullReplace.NStr(.Item("JimushoJigyoushoName2JigyosyoRendo"))
                Else
                    Text23 = NullReplace.NStr(.Item("JimushoJigyoushoName2"))
                End If
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NullReplace.NStr(.Item("JimushoJigyoushoName2"))) <= 56 Then
                    Report.Text("WA-D203-000-S-MEISYO-2", Text23)
                Else
                    Report.Text("WA-D203-000-S-MEISYO-2L", Text23)
                End If
                ' The second office address chooses its source by JimushoJigyoushoAddress2Kbn.
                If Not NullReplace.NBool(.Item("JimushoJigyoushoAddress2Kbn")) Then
                    Text17 = NullReplace.NStr(.Item("JimushoJigyoushoAddress2JigyosyoRendo"))
                Else
                    Text17 = NullReplace.NStr(.Item("JimushoJigyoushoAddress2"))
                End If

                Report.Text("WA-D203-000-S-SYOZAI-2", Text17)
                Text24 = RSetFormat(NullReplace.NDec(.Item("JimushoJigyoushoJugyoin2")), _
                                         "########", 8)
                Report.Text("WA-D203-000-22-2", Text24)

                '事務所・事業所の従業員総数
                Text26 = RSetFormat(NullReplace.NDec(.Item("JimushoJigyoushoJugyoinTotal")), _
                                        "########", 8)
                ' The total is read from its own column and is not summed from the two office
                ' counts here.
                Report.Text("WA-D203-000-22-3", Text26)

                '○前年実績 法人税額(括弧内)
                If NullReplace.NDec(.Item("ZennenMeisaiHojinzeiGakuKakko")) >= 0 Then


                    ' Text18 held office name 1, which is already printed. The "##########"
                    ' pattern has no zero placeholder, unlike the "#########0" pattern used for
                    ' the next amount.
                    Text18 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiHojinzeiGakuKakko")), _
                                            "##########", 12)
                    Report.Text("WA-D00C-000-KINTO-YOTEI", Text18)
                Else
                    ' WarigakuGaku14 is reused here. The municipal-tax amount it held earlier has
                    ' already been written.
                    WarigakuGaku14 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiHojinzeiGakuKakko")) * (-1)).ToString("##########")
                    Report.Text("WA-D00C-000-KINTO-YOTEI", WarigakuGaku14)

                End If

                '○前年実績 法人税額
                If NullReplace.NDec(.Item("ZennenMeisaiHojinzeiGaku")) >= 0 Then


                    ' "#########0" keeps at least one digit, so a zero amount still shows "0"
                    ' digits.
                    Text19 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiHojinzeiGaku")), _
                                           "#########0", 12)
                    Report.Text("WA-D00C-000-HOJN-YOTEI", Text19)
                Else
                    ' A negative value prints as "△" plus its magnitude. For example, -300 gives
                    ' "△300".
                    WarigakuGaku15 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiHojinzeiGaku")) * (-1)).ToString("#########0")
                    Report.Text("WA-D00C-000-HOJN-YOTEI", WarigakuGaku15)

                End If

                ' 2139 0094 START  
                If NullReplace.NDec(.Item("ZennenMeisaiHojinWarigaku")) >= 0 Then
                    ' Text19 is reused after the previous field was written. The pattern is back
                    ' to "##########" with no zero digit.
                    Text19 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiHojinWarigaku")), "##########", 12)
                    Report.Text("WA-D203-000-10", Text19)
                Else
                    WarigakuGaku15 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiHojinWarigaku")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-10", WarigakuGaku15)
                End If
                '2139 0094 END

                '2139 0094 START
                Report.Text("ZennenMeisaiShichosonTokuteiKifuKojo", HtsReportCommon.NRSetFormat(.Item("ZennenMeisaiShichosonTokuteiKifuKojo"), "##########", 12, True))
                '2139 0094 END

                '2139 0094 START
                Report.Text("ZennenMeisaiForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(.Item("ZennenMeisaiForeignShotokuKojoGaku"), "##########", 12, True))
                '2139 0094 END

                '○外国税額控除額
                '参照：分類1
                If NullReplace.NDec(.Item("ZennenMeisaiGaikokuKojo")) >= 0 Then
                    ' The foreign-tax-credit amount follows the same sign split, with a width of
                    ' 12.
                    Text20 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiGaikokuKojo")), _
                                            "##########", 12)
                    Report.Text("WA-D203-000-11", Text20)
                Else
                    Text21 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiGaikokuKojo")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-11", Text21)

                End If

                '○試験研究費等の額に係る税額控除額
                '参照：分類1
                If NullReplace.NDec(.Item("ZennenMeisaiKasouKeiriKojo")) >= 0 Then
                    ' Text21 held the office code earlier, and that code is already printed.
                    Text21 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiKasouKeiriKojo")), _
                                            "##########", 12)
                    Report.Text("WA-D203-000-12", Text21)
                Else
                    Text22 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiKasouKeiriKojo")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-12", Text22)

                End If

                '○租税条約の限度超過額の控除額
                '参照：分類1
                If NullReplace.NDec(.Item("ZennenMeisaiSozeiJouyaku")) >= 0 Then
                    ' The treaty-excess deduction uses the same sign split and a width of 12.
                    Text22 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiSozeiJouyaku")), _
                                            "##########", 12)
                    Report.Text("WA-D203-000-13", Text22)
                Else
                    Text23 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiSozeiJouyaku")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-13", Text23)

                End If

                '○控除外国法人税額 
                '参照：分類1
                If NullReplace.NDec(.Item("ZennenMeisaiNoufuHojinzei")) >= 0 Then
                    ' From here on, the width passed to RSetFormat is 13 instead of 12.
                    Text23 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiNoufuHojinzei")), _
                                            "##########", 13)
                    Report.Text("WA-D203-000-14", Text23)
                Else
                    Text24 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiNoufuHojinzei")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-14", Text24)

                End If

                '参照：分類1
                If NullReplace.NDec(.Item("ZennenMeisaiShitoHitokukin")) >= 0 Then
                    ' Text25 held the usage label, which was already written before this reuse.
                    Text25 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiShitoHitokukin")), _
                                            "##########", 13)
                    Report.Text("WA-D203-000-15", Text25)
                Else
                    Text26 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiShitoHitokukin")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-15", Text26)

                End If

                '○差引法人税額
                '参照：分類1
                If NullReplace.NDec(.Item("ZennenMeisaiSashihikiHojinzei")) >= 0 Then
                    ' Text27 held the reference number, which was printed at the top of this
                    ' block.
                    Text27 = RSetFormat(NullReplace.NDec(.Item("ZennenMeisaiSashihikiHojinzei")), _
                                            "##########", 13)
                    Report.Text("WA-D203-000-16", Text27)
                Else
                    WarigakuGaku18 = "△" & (NullReplace.NDec(.Item("ZennenMeisaiSashihikiHojinzei")) * (-1)).ToString("##########")
                    Report.Text("WA-D203-000-16", WarigakuGaku18)

                End If

                '○中間課税分計算対象額 自
                '参照：分類1
                If Not (IsDBNull(.Item("ZennenFrom"))) Then
                    ' Only a non-null ZennenFrom is converted. A null value leaves the era, year,
                    ' month and day fields blank.
                    Date1 = curDateUtil.ToJapaneseEra(.Item("ZennenFrom"))

                    If Not IsNothing(Date1) Then
                        ' The era name is printed only when the conversion returned an object.
                        Report.Text("WA-D000-000-C-ZG-MEI", Date1.Era)
                    End If

                    ' 2158 年月日出力処理を修正 start
                    If Date1.Year = 1 Then
                        ' Year 1 of an era prints "元". Other years are right-aligned in two
                        ' characters.
                        Report.Text("WA-D000-000-ZGYO-ZYY", "元")
                    Else
                        Report.Text("WA-D000-000-ZGYO-ZYY", RSet(Format(Date1.Year, "##"), 2))
                    End If

                    ' Month and day use "##" plus RSet, so 4 prints " 4".
                    Report.Text("WA-D000-000-ZGYO-ZMM", RSet(Format(Date1.Month, "##"), 2))

                    Report.Text("WA-D000-000-ZGYO-ZDD", RSet(Format(Date1.Day, "##"), 2))
                    ' 2158 年月日出力処理を修正 end

                End If

                '○中間課税分計算対象額 至
                '参照：分類1
                If Not (IsDBNull(.Item("ZennenTo"))) Then
                    ' ZennenTo follows the same rules as ZennenFrom, but writes to the "I" fields
                    ' instead of the "Z" fields.
                    Date2 = curDateUtil.ToJapaneseEra(.Item("ZennenTo"))

                    If Not IsNothing(Date2) Then
                        Report.Text("WA-D000-000-C-IG-MEI", Date2.Era)
                    End If
                    ' 2158 年月日出力処理を修正 start
                    If Date2.Year = 1 Then
                        ' Year 1 prints "元" here as well.
                        Report.Text("WA-D000-000-ZGYO-IYY", "元")
                    Else
                        Report.Text("WA-D000-000-ZGYO-IYY", RSet(Format(Date2.Year, "##"), 2))
                    End If

                    Report.Text("WA-D000-000-ZGYO-IMM", RSet(Format(Date2.Month, "##"), 2))

                    Report.Text("WA-D000-000-ZGYO-IDD", RSet(Format(Date2.Day, "##"), 2))
                    ' 2158 年月日出力処理を修正 end

                End If

                '徴収猶予額
                WarigakuGaku1 = RSetFormat(NullReplace.NDec(.Item("ChoushuYuyogaku")), _
                                        "###########", 13)
                ' WarigakuGaku1 is reused. This amount is formatted directly with RSetFormat using
                ' "###########" and a width of 13, whatever its sign.
                Report.Text("WA-D203-000-ZEI-15-4", WarigakuGaku1)

                '事務所名
                '1403 Add Start
                Text23 = ""
                ' Text23 is cleared and refilled here even when printJimushoName is False, because
                ' its emptiness decides which adviser-name fields are used below. It must be set
                ' before the adviser block runs.
                If Not NullReplace.NBool(.Item("HtsJimushoNameKbn")) Then
                    ' When HtsJimushoNameKbn is False, the office name comes from FwkKomonsakiUtil
                    ' using the current UserContext, rather than from the row.
                    Text23 = Framework.UI.FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
                Else
                    Text23 = NullReplace.NStr(.Item("HtsJimushoName"))
                End If

                If printJimushoName Then
                    ' The printJimushoName flag, set in GetPrintUmu, controls only this write.
                    ' Text23 is still used below to pick the adviser-name fields.
                    Report.Text("JimushoName", Text23)
                End If

                '関与税理士名称
                '0243 Change Start
                If PrintKanyoZeirishiName Then
                    Dim ZeirishiName As String = ""
                    If Not NullReplace.NBool(.Item("KanyoZeirishiNameKbn")) Then
                        ' When KanyoZeirishiNameKbn is False, the adviser name comes from
                        ' FwkKomonsakiUtil using UserContext.
                        ZeirishiName = Framework.UI.FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
                    Else
                        ZeirishiName = NullReplace.NStr(.Item("KanyoZeirishiName"))
                    End If
                    Dim ZeirishiEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                    ' For example, 15 full-width characters are 30 bytes and use the normal field.
                    ' 16 characters are 32 bytes and use the "-02" or "-S" field.
                    Dim byteLength As Integer = ZeirishiEnc.GetByteCount(ZeirishiName)
                    ' With no office name, the adviser name goes to the WA-ZEIRISHIMEI fields;
                    ' otherwise it goes to the KanyoZeirishiName fields. Up to 30 bytes (15
                    ' full-width characters) uses the normal size.
                    If Text23 = "" Then
                        '事務所なし
                        If (byteLength <= 30) Then
                            Report.Text("WA-ZEIRISHIMEI-01", ZeirishiName)
                        Else
                            Report.Text("WA-ZEIRISHIMEI-02", ZeirishiName)
                        End If
                    Else
                        '事務所あり
                        If (byteLength <= 30) Then
                            Report.Text("KanyoZeirishiName", ZeirishiName)
                        Else
                            Report.Text("KanyoZeirishiName-S", ZeirishiName)
                        End If
                    End If
                End If
                '0243 Change End
                '1403 Add End
            End With

        End If

        ' Only detail rows whose trimmed ShikuchosonCode equals the current row's code are
        ' printed. LoopCount numbers them from 1, so the field names end in -1, -2 and so on, in
        ' table order, not in the order of the index i.
        If ReportDataSet.Tables("M_HtsC20x03Meisai").Rows.Count > 0 Then
            ' LoopCount is reset on every call, so each page numbers its detail fields from 1.
            LoopCount = 0
            ' All detail rows are scanned on every page, and only those with a matching code are
            ' printed.
            For i As Integer = 0 To ReportDataSet.Tables("M_HtsC20x03Meisai").Rows.Count - 1
                With ReportDataSet.Tables("M_HtsC20x03Meisai").Rows(i)

                    '●所属データセット振り分け処理
                    If Trim(ShikuchosonCode) = Trim(NullReplace.NStr(.Item("ShikuchosonCode"))) Then

                        LoopCount += 1
                        '区名
                        Text15 = "WA-D203-000-KUMEI-" & LoopCount.ToString.Trim()
                        ' The KuName value is written to the field whose suffix is the current
                        ' LoopCount. For example, the second matching row writes
                        ' WA-D203-000-KUMEI-2.
                        Text14 = NullReplace.NStr(.Item("KuName"))
                        Report.Text(Text15, Text14)

                        '区コード
                        Text13 = "WA-D203-000-CODE-" & LoopCount.ToString.Trim()
                        ' The code field uses the same suffix, so the name and code of one detail
                        ' row stay on the same line of the form.
                        Text12 = NullReplace.NStr(.Item("KuCode"))
                        Report.Text(Text13, Text12)

                        Dim Tsuki As String
                        Dim TsukiValue As Integer
                        Tsuki = "WA-D203-000-TUKI-" & LoopCount.ToString.Trim()
                        ' NInt converts the column to an Integer before formatting.
                        TsukiValue = NullReplace.NInt(.Item("Tsuki"))
                        ' "##" has no zero placeholder, so a month count of 0 prints as an empty
                        ' string.
                        Report.Text(Tsuki, TsukiValue.ToString("##"))

                        Dim Shunin As String
                        Dim ShuninValue As Integer
                        Shunin = "WA-D203-000-NIN-" & LoopCount.ToString.Trim()
                        ' The Jugyosha column fills the NIN field with the same LoopCount suffix.
                        ShuninValue = NullReplace.NInt(.Item("Jugyosha"))
                        ' Likewise, zero employees prints as an empty string.
                        Report.Text(Shunin, ShuninValue.ToString("######"))

                        Dim WarigakuGaku As String
                        Dim WarigakuGakuKey As String
                        WarigakuGakuKey = "WA-D203-000-KINTO-" & LoopCount.ToString.Trim()
                        If NullReplace.NDec(.Item("KintowariGaku")) >= 0 Then
                            ' At least two digits are printed, so 0 becomes "00".
                            WarigakuGaku = RSetFormat(NullReplace.NDec(.Item("KintowariGaku")), "####00", 8)
                            Report.Text(WarigakuGakuKey, WarigakuGaku)
                        Else
                            WarigakuGaku = "△" & (NullReplace.NDec(.Item("KintowariGaku")) * (-1)).ToString("####00")
                            Report.Text(WarigakuGakuKey, WarigakuGaku)
                        End If
                    End If
                End With

            Next
        End If

        ' Only the first client-master row is used, for the corporate number, the address, the
        ' phone and the adviser phone.
        If ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
            With ReportDataSet.Tables("M_CmmKomonsakiInfo").Rows(0)
                ' The corporate-number field is filled only for fiscal years starting on or after
                ' this cutoff.
                If DateValue("2016/1/1") <= UserContext.Komonsaki.FromJigyoNendo Then
                    ' The corporate number is taken from the client master here, in addition to
                    ' the HOZIN-BAN field written from the return row.
                    Report.Text("HojinNumber", NullReplace.NStr(.Item("HojinNumber")))
                End If

                ' For fiscal years starting on or before this cutoff, the client-master address
                ' prints on two lines, but only when the company's own address block above is off.
                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                    If Not AddressOutputKbn Then
                        ' Address1 goes to the -O field and Address2 goes to the -U field, which
                        ' are the two lines.
                        Text13 = NullReplace.NStr(.Item("Address1"))
                        Report.Text("WA-B000-000-N-ZYUSYO-O", Text13)
                    End If
                End If

                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                    If Not AddressOutputKbn Then
                        ' This uses the same cutoff and flag as the Address1 line, so the two
                        ' lines always appear together.
                        Text13 = NullReplace.NStr(.Item("Address2"))
                        Report.Text("WA-B000-000-N-ZYUSYO-U", Text13)
                    End If
                End If

                '2139 0094 START 1858 2139のバージョンUPに伴う修正
                '2144 月初税務署届出済みチェック変更
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    ' Fiscal starts after the earlier cutoff use the single HojinNozeichiAddress
                    ' field instead of the two-line fields.
                    If Not AddressOutputKbn Then
                        If Not NullReplace.NBool(ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiAddress2Kbn")) Then
                            ' When HojinNozeichiAddress2Kbn is False, Address1 and Address2 are
                            ' joined with no separator. For example, "A" and "B" give "AB".
                            Report.Text("HojinNozeichiAddress", NullReplace.NStr(.Item("Address1")) & NullReplace.NStr(.Item("Address2")))
                        Else
                            ' When the flag is True, the address comes from the first
                            ' M_HtsChihoBasicInfo row instead of the client master.
                            Report.Text("HojinNozeichiAddress", NullReplace.NStr(ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiAddress2")))

                        End If
                    End If
                End If
                '2139 0094 END 1858 2139のバージョンUPに伴う修正

                If Not AddressOutputKbn Then
                    '2144 月初税務署届出済みチェック変更
                    If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") _
                       OrElse
                       (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo _
                        AndAlso NullReplace.NBool(ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2Kbn")) = False) Then

                        ' Tel1 from the client master is used for earlier fiscal starts, or for
                        ' later ones when HojinNozeichiTel2Kbn is False.
                        Text14 = NullReplace.NStr(.Item("Tel1"))
                        Report.Text("WR-TEL-01", Text14)

                    Else
                        ' Otherwise, the phone comes from HojinNozeichiTel2 in the first
                        ' M_HtsChihoBasicInfo row.
                        Report.Text("WR-TEL-01", NullReplace.NStr(ReportDataSet.Tables("M_HtsChihoBasicInfo").Rows(0).Item("HojinNozeichiTel2")))
                    End If
                End If

                '関与税理士電話番号
                If ReportDataSet.Tables("M_HtsC20x03").Rows.Count > 0 Then
                    ' This flag comes from GetPrintUmu and is True whenever no print settings
                    ' apply.
                    If PrintKanyoZeirishiTel Then
                        Dim TelStr As String
                        ' False takes the adviser phone from the client master; True takes it from
                        ' the current return row.
                        If Not NullReplace.NBool(ReportDataSet.Tables("M_HtsC20x03").Rows(CurrentPage).Item("KanyoZeirishiTelKbn")) Then
                            ' Here .Item refers to the client-master row that the surrounding With
                            ' opened, not to the return row.
                            TelStr = NullReplace.NStr(.Item("KanyoZeirishiTel"))
                        Else
                            TelStr = NullReplace.NStr(ReportDataSet.Tables("M_HtsC20x03").Rows(CurrentPage).Item("KanyoZeirishiTel"))
                        End If
                        ' This field is written only when a return row exists and the phone flag
                        ' is on.
                        Report.Text("WA-TEL", TelStr)
                    End If
                End If
            End With

        End If

        '事業年度の設定 自
        '0105 Add Start
        If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
            ' The fiscal-year start comes from UserContext, not from the DataSet, so every page of
            ' a run prints the same dates.
            Date1 = curDateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
            If Not IsNothing(Date1) Then
                Report.Text("WA-B000-000-ZGYO-ZG-MEI", Date1.Era)
            End If
            ' Unlike the other date blocks, year 1 is not replaced with "元" here and prints " 1".
            Report.Text("WA-B000-000-ZGYO-ZYY", RSet(Format(Date1.Year, "##"), 2))
            Report.Text("WA-B000-000-ZGYO-ZMM", RSet(Format(Date1.Month, "##"), 2))
            Report.Text("WA-B000-000-ZGYO-ZDD", RSet(Format(Date1.Day, "##"), 2))
        End If
        '0105 Add End
        '事業年度の設定 至
        '0105 Add Start
        If Not IsDBNull(UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
            ' The fiscal-year end follows the same rules as the start and writes to the "I"
            ' fields.
            Date2 = curDateUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)

            If Not IsNothing(Date2) Then
                Report.Text("WA-B000-000-ZGYO-IG-MEI", Date2.Era)
            End If
            ' Year 1 prints " 1" here as well, not "元".
            Report.Text("WA-B000-000-ZGYO-IYY", RSet(Format(Date2.Year, "##"), 2))
            Report.Text("WA-B000-000-ZGYO-IMM", RSet(Format(Date2.Month, "##"), 2))
            Report.Text("WA-B000-000-ZGYO-IDD", RSet(Format(Date2.Day, "##"), 2))
        End If
        '0105 Add End

        If ReportDataSet.Tables("M_HtsBasicInfo").Rows.Count > 0 Then
            '前期純資産額
            With ReportDataSet.Tables("M_HtsBasicInfo").Rows(0)

                ' The first M_HtsBasicInfo row supplies the prior-period amounts and the interim
                ' period.
                If NullReplace.NDec(.Item("ZenkiShisanOver")) >= 0 Then
                    ' Text27 is reused. Non-negative values use "#############" with a width of
                    ' 15.
                    Text27 = RSetFormat(NullReplace.NDec(.Item("ZenkiShisanOver")), _
                                           "#############", 15)
                    Report.Text("WA-D170-000-SINKOKU-ZEN", Text27)
                Else
                    ' ToString() without a pattern gives no separators. For example, -1234567
                    ' prints "△1234567".
                    Text28 = "△" & (NullReplace.NDec(.Item("ZenkiShisanOver")) * (-1)).ToString()
                    Report.Text("WA-D170-000-SINKOKU-ZEN", Text28)

                End If

                ' ZenkiShisanUnder follows the same split. Its negative text also has no
                ' separators.
                If NullReplace.NDec(.Item("ZenkiShisanUnder")) >= 0 Then
                    Text27 = RSetFormat(NullReplace.NDec(.Item("ZenkiShisanUnder")), _
                                           "#############", 15)
                    Report.Text("WA-D000-000-SHIHONKIN", Text27)
                Else
                    Text28 = "△" & (NullReplace.NDec(.Item("ZenkiShisanUnder")) * (-1)).ToString()
                    Report.Text("WA-D000-000-SHIHONKIN", Text28)

                End If

                ' 0094 START キリ番対応 1709 1790 CHANGE
                Report.Text("ZenKimatsuShihonGassan", HtsReportCommon.NRSetFormat(.Item("ZenKimatsuShihonGassan"), "#############", 15, True))
                ' 0094 END キリ番対応 1709 1790 CHANGE

                ' 0094 START キリ番対応 1709 ADD
                Report.Text("ZenkiShisanTotal", HtsReportCommon.NRSetFormat(.Item("ZenkiShisanTotal"), "#############", 15, True))
                ' 0094 END キリ番対応 1709 ADD

                '中間計算期間 自
                If Not (IsDBNull(.Item("ChukanCalcDateFrom"))) Then
                    ' The interim start is converted only when it is not null. It writes to the
                    ' "B000-000-C-Z" fields.
                    Date1 = curDateUtil.ToJapaneseEra(.Item("ChukanCalcDateFrom"))

                    ' 2245 修正 開始
                    If Not IsNothing(Date1) Then
                        Report.Text("WA-B000-000-C-ZG-MEI", Date1.Era)
                    End If
                    ' Year 1 prints "元", and other years are right-aligned in two characters.
                    If Date1.Year = 1 Then
                        Report.Text("WA-B000-000-C-ZYY", "元")
                    Else
                        Report.Text("WA-B000-000-C-ZYY", RSet(Format(Date1.Year, "##"), 2))
                    End If

                    Report.Text("WA-B000-000-C-ZMM", RSet(Format(Date1.Month, "##"), 2))

                    Report.Text("WA-B000-000-C-ZDD", RSet(Format(Date1.Day, "##"), 2))
                End If

                '中間計算期間 至
                If Not (IsDBNull(.Item("ChukanCalcDateTo"))) Then
                    ' Date1 is reused for the interim end, because the start has already been
                    ' printed.
                    Date1 = curDateUtil.ToJapaneseEra(.Item("ChukanCalcDateTo"))

                    If Not IsNothing(Date1) Then
                        Report.Text("WA-B000-000-C-IG-MEI", Date1.Era)
                    End If

                    ' 0944 重複対応 実行エラーのため追加 START
                    If Date1.Year = 1 Then
                        ' The end date applies the same "元" rule for year 1.
                        Report.Text("WA-B000-000-C-IYY", "元")
                    Else
                        Report.Text("WA-B000-000-C-IYY", RSet(Format(Date1.Year, "##"), 2))
                    End If
                    ' 0944 重複対応 実行エラーのため追加 END

                    Report.Text("WA-B000-000-C-IMM", RSet(Format(Date1.Month, "##"), 2))

                    Report.Text("WA-B000-000-C-IDD", RSet(Format(Date1.Day, "##"), 2))
                End If
                ' 2245 修正 終了
            End With
        End If
    End Sub
    ''' <summary>
    ''' 印字要否を取得する
    ''' </summary>
    ''' <param name="CustomInfo">印字要否取得に必要なManagementInfo,PrintKbnのデータが含まれている、HtsReportDataHolderData</param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub GetPrintUmu(ByVal CustomInfo As HtsReportDataHolderData, ByVal info As OutputInfoItem)

        ' Fetched once per instance and then reused on later calls. Only the "HtsYoteiC20x03" item
        ' list is requested.
        If printItemResult Is Nothing Then
            ' The item list holds the one name sent to the gateway. The result is then cached in
            ' printItemResult for later pages.
            Dim itemList As New ArrayList
            Dim gw As New FwkPrintItemSettingLogicGW
            ' This item list name is the settings key, separate from ClassName.
            itemList.Add("HtsYoteiC20x03")
            ' The lookup uses the current UserContext, so a cached result reflects the context of
            ' the first call on this instance.
            printItemResult = gw.GetPrintItemSetting(UserContext, itemList)
        End If


        ' Kinds not listed below leave this at False, the Boolean default. In the shown code that
        ' is the same value as the two copy kinds.
        Dim ReportHensyu As Boolean
        '帳票出力関数に渡す帳票印字可区分設定
        '基本情報の帳票出力処理における編集区分
        Select Case info.ReportSyurui
            Case ReportSyurui.Tekiyo
                '提出用
                ReportHensyu = True
            ' My_Number uses True here, although EditDataSet gives it no usage label.
            Case ReportSyurui.My_Number
                'マイナンバー用
                ReportHensyu = True

            Case ReportSyurui.AtenaSticker
                ReportHensyu = True

            Case ReportSyurui.TeishutsuUtsushi
                '提出用写
                ReportHensyu = True

            ' Both copy kinds, Hikae and JimushoHikae, pass False to the PrintUmu lookups.
            Case ReportSyurui.Hikae
                '控用
                ReportHensyu = False
            Case ReportSyurui.JimushoHikae
                '事務所控用
                ReportHensyu = False


        End Select

        ' When PrintKbn is False, all three items print and the stored settings are ignored. The
        ' flags are fields, so both paths reset all three on every call.
        If CustomInfo Is Nothing OrElse CustomInfo.PrintKbn = False Then '帳票編集区分が指定されない場合は印字有

            ' These resets matter because the flags are instance fields. Without them, a page
            ' without print settings would reuse the flags left by an earlier page.
            PrintKanyoZeirishiName = True
            printJimushoName = True
            PrintKanyoZeirishiTel = True

            Exit Sub
        End If

        ' The ClassName constant is the lookup key. It has to match the name under which these
        ' print settings were stored.
        PrintKanyoZeirishiName = printItemResult.PrintUmu(ClassName, "KanyoZeirishi", ReportHensyu)
        ' Each flag is looked up with ClassName, its item name and ReportHensyu. The same item can
        ' therefore print on one kind and be hidden on another.
        printJimushoName = printItemResult.PrintUmu(ClassName, "JimushoName", ReportHensyu)
        PrintKanyoZeirishiTel = printItemResult.PrintUmu(ClassName, "KanyoZeirishiTel", ReportHensyu)

    End Sub
End Class
End Namespace

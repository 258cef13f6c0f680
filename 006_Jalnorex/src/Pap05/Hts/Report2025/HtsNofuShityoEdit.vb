' Fills the CorHtsShichosonStd report form with one page for each row of the M_HtsC20Meisai table.
' OutputEdit walks those rows, stores the row index in CurrentPage, opens the form and picks its
' layers. It then calls EditDataSet to write the field values and PositionSetting before closing
' the form. EditDataSet writes every value into three slots keyed (01) to (03). Per-page values
' come from the current Meisai row; shared values come from the first rows of M_HtsChihoBasicInfo,
' M_HtsBasicInfo and M_CmmKomonsakiInfo, and the period dates come from UserContext.Komonsaki.
' EditDataSet reads CurrentPage, so it depends on OutputEdit setting it first.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Report editor that drives the engine page by page: OutputEdit controls paging and
    ''' EditDataSet fills in one page's fields.
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsNofuShityoEdit
        Inherits HtsEditBase

        ''' <summary>
        ''' Index of the M_HtsC20Meisai row for the page being built. OutputEdit sets it before each
        ''' EditDataSet call, and EditDataSet uses it to read Rows(CurrentPage).
        ''' </summary>
        Private CurrentPage As Integer = 0
        Private PrintShinkokuNenKbn As Boolean = True

        ''' <summary>
        ''' Produces one form per Meisai row, running open, layer choice, field editing, positioning
        ''' and close in that order. A Meisai table with no rows opens no form at all.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Try
                Dim hol As DataSet = info.Data

                ' CurrentPage has to be set here, before EditDataSet runs, because that method
                ' reads its row from the same index.
                For i As Integer = 0 To hol.Tables("M_HtsC20Meisai").Rows.Count - 1
                    CurrentPage = i

                    Report.FormOpen("CorHtsShichosonStd", False)
                    With info.Data.Tables("M_HtsChihoBasicInfo").Rows(0)
                        ' NofuFormKbn "0" shows layers A, C, D and E, and "1" drops D. Any other
                        ' value skips LayerSet, so the form keeps whatever layers it opens with.
                        If NStr(.Item("NofuFormKbn")) = "0" Then
                            Report.LayerSet("A,C,D,E")
                        ElseIf NStr(.Item("NofuFormKbn")) = "1" Then
                            Report.LayerSet("A,C,E")
                        End If
                    End With
                    ' Field values are written before PositionSetting, and both run while the form
                    ' is still open, before FormClose.
                    EditDataSet(Report, info)
                    PositionSetting(Report, info)
                    ' An exception from FormClose is rethrown out of the loop, so no pages after
                    ' the failing one are produced.
                    Try
                        Report.FormClose()
                    Catch ex As Exception
                        Throw ex
                    End Try
                Next i

            Catch ex As Exception
                ' Any exception on any page stops the whole output and goes back to the caller.
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Writes one page's fields from the Meisai row at CurrentPage, the first rows of the
        ''' shared tables and the UserContext period dates. The same values go into three slots,
        ''' (01) to (03).
        ''' </summary>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Dim holData As DataSet = info.Data

            Dim hrdh As HtsReportDataHolder
            If Not IsNothing(info.Customize) Then
                hrdh = info.Customize
            End If

            Dim dtUtil As DateUtil
            If Not IsDBNull(holData.Tables("M_HtsC20Meisai")) Then
                With holData
                    If IsDBNull(holData.Tables("M_HtsBasicInfo")) Then : Exit Sub : End If
                    If IsDBNull(holData.Tables("M_HtsJigyoshoInfo")) Then : Exit Sub : End If
                    If IsDBNull(holData.Tables("M_HtsChihoBasicInfo")) Then : Exit Sub : End If

                    ' The method exits here only when all four tables are empty together. If just
                    ' one is empty, it goes on, and only some of the later reads check the row
                    ' count before using Rows(0).
                    If holData.Tables("M_HtsC20Meisai").Rows.Count < 1 AndAlso
                        holData.Tables("M_HtsBasicInfo").Rows.Count < 1 AndAlso
                        holData.Tables("M_HtsJigyoshoInfo").Rows.Count < 1 AndAlso
                        holData.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 Then
                        Exit Sub
                    End If
                    ' dtUtil turns dates into JapaneseEra values for the fiscal year, the due date
                    ' and the period fields below.
                    dtUtil = New DateUtil

                    Dim TargetKeyAddress As String
                    Dim TargetKeyJigyonen As String

                    ' j from 0 to 2 addresses three copies of every field. Slot 01 also gets the
                    ' bank, branch and Torimatome fields.
                    For j As Integer = 0 To 2
                        Dim TargetKeyNofuShikuchosonCode As String
                        Dim TargetKeyNofuTodofukenName As String
                        Dim TargetKeyNofuShichosonName As String
                        Dim TargetKeyNofuKozaNumber As String
                        Dim TargetKeyNofuKanyuSyaName As String
                        Dim TargetKeyNofuKomonsakiName As String
                        Dim TargetKeyNofuShyoriJiko As String
                        Dim TargetKeyNofuKanriNumber As String
                        Dim TargetKeyNofuHojinzei As String
                        Dim TargetKeyNofuKinntouwari As String
                        Dim TargetKeyNofuEntaikin As String
                        Dim TargetKeyNofuMei As String
                        Dim TargetKeyNofuKingaku As String
                        Dim TargetKeyNofuTotal As String
                        Dim TargetKeyNofuBankName As String
                        Dim TargetKeyNofuShitenName As String
                        Dim TargetKeyNofuTorimatomeZipCode As String
                        Dim TargetKeyNofuTorimatome As String

                        If holData.Tables("M_HtsC20Meisai").Rows.Count > 0 Then
                            ' Reads the row chosen by OutputEdit, so CurrentPage must be below the
                            ' Meisai row count.
                            With holData.Tables("M_HtsC20Meisai").Rows(CurrentPage)

                                ' Keys are built as "(0" plus j+1, which gives
                                ' "ShikuchosonCode(01)" up to "(03)". This pattern holds only
                                ' while the slot number stays a single digit.
                                TargetKeyNofuShikuchosonCode = "ShikuchosonCode(0" & (j + 1).ToString & ")"
                                Dim NofuShikuchosonCodeText As String = NStr(.Item("NofuShikuchosonCode"))
                                Report.Text(TargetKeyNofuShikuchosonCode, NofuShikuchosonCodeText)

                                TargetKeyNofuTodofukenName = "TodofukenName(0" & (j + 1).ToString & ")"
                                Dim NofuTodofukenNameText As String = NStr(.Item("TodofukenName"))
                                Report.Text(TargetKeyNofuTodofukenName, NofuTodofukenNameText)

                                TargetKeyNofuShichosonName = "ShichosonName(0" & (j + 1).ToString & ")"
                                Dim NofuShichosonNameText As String = NStr(.Item("NofuShichosonName"))
                                Report.Text(TargetKeyNofuShichosonName, NofuShichosonNameText)

                                TargetKeyNofuKozaNumber = "NofuKozaNumber(0" & (j + 1).ToString & ")"
                                Dim NofuKozaNumberText As String = NStr(.Item("NofuKozaNumber"))
                                Report.Text(TargetKeyNofuKozaNumber, NofuKozaNumberText)

                                ' The form field keys here do not match the column names:
                                ' NofuKanyusya goes into NofushoZeimokuNumber, and below,
                                ' NofuSyoriJiko goes into NofushoZeimushoName. Change both sides
                                ' together.
                                TargetKeyNofuKanyuSyaName = "NofushoZeimokuNumber(0" & (j + 1).ToString & ")"
                                Dim NofuKanyuSyaNameText As String = NStr(.Item("NofuKanyusya"))
                                Report.Text(TargetKeyNofuKanyuSyaName, NofuKanyuSyaNameText)

                                TargetKeyNofuKomonsakiName = "KomonsakiName(0" & (j + 1).ToString & ")"
                                Dim NofuKomonsakiNameText As String
                                ' When HojinNameKbn is false, the name comes from the first
                                ' M_CmmKomonsakiInfo row, and that table's row count is not
                                ' checked first. When it is true, HojinName from the Meisai row is
                                ' used.
                                If Not NBool(.Item("HojinNameKbn")) Then
                                    NofuKomonsakiNameText = NStr(holData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                                Else
                                    NofuKomonsakiNameText = NStr(.Item("HojinName"))
                                End If
                                Report.Text(TargetKeyNofuKomonsakiName, NofuKomonsakiNameText)

                                TargetKeyNofuShyoriJiko = "NofushoZeimushoName(0" & (j + 1).ToString & ")"
                                Dim NofuShyoriJikoText As String = NStr(.Item("NofuSyoriJiko"))
                                Report.Text(TargetKeyNofuShyoriJiko, NofuShyoriJikoText)

                                TargetKeyNofuKanriNumber = "HojinNumber(0" & (j + 1).ToString & ")"
                                Dim NofuKanriNumberText As String = NStr(.Item("HojinNumber"))
                                ' The HojinNumber(0n) field shows HojinNumber while
                                ' NofuKanriNumberKbn is false and NofuKanriNumber once it is true.
                                If Not NBool(.Item("NofuKanriNumberKbn")) Then
                                    Report.Text(TargetKeyNofuKanriNumber, NofuKanriNumberText)
                                Else
                                    Dim NofuKanriNumberKanriNumberText As String = NStr(.Item("NofuKanriNumber"))
                                    Report.Text(TargetKeyNofuKanriNumber, NofuKanriNumberKanriNumberText)
                                End If

                                TargetKeyNofuHojinzei = "NofuHojinzei(0" & (j + 1).ToString & ")"
                                ' Amounts are converted with NDec, then formatted by RSetFormat
                                ' with the ########## pattern and length 11. The same treatment
                                ' applies to Kintouwari, Entaikin and Kingaku. Note that Entaikin
                                ' reads the NofuChienkin column.
                                Dim NofuHojinzeiText As String = Strings.RSetFormat(NDec(.Item("NofuHojinzei")), "##########", 11)
                                Report.Text(TargetKeyNofuHojinzei, NofuHojinzeiText)

                                TargetKeyNofuKinntouwari = "NofuKintouwari(0" & (j + 1).ToString & ")"
                                Dim NofuKinntouwariText As String = Strings.RSetFormat(NDec(.Item("NofuKintowari")), "##########", 11)
                                Report.Text(TargetKeyNofuKinntouwari, NofuKinntouwariText)

                                TargetKeyNofuEntaikin = "NofuEntaikin(0" & (j + 1).ToString & ")"
                                Dim NofuEntaikinText As String = Strings.RSetFormat(NDec(.Item("NofuChienkin")), "##########", 11)
                                Report.Text(TargetKeyNofuEntaikin, NofuEntaikinText)

                                TargetKeyNofuMei = "NofuMei(0" & (j + 1).ToString & ")"
                                Dim NofuMeiText As String = NStr(.Item("NofuMei"))
                                Report.Text(TargetKeyNofuMei, NofuMeiText)

                                TargetKeyNofuKingaku = "NofuKingaku(0" & (j + 1).ToString & ")"
                                Dim NonfuKingakuText As String = Strings.RSetFormat(NDec(.Item("NofuKingaku")), "##########", 11)
                                Report.Text(TargetKeyNofuKingaku, NonfuKingakuText)

                                ' The total is written only when it is above zero. A zero or
                                ' negative total leaves the NofuTotal field untouched on that
                                ' page.
                                If NDec(.Item("NofuTotal")) > 0 Then
                                    TargetKeyNofuTotal = "NofuTotal(0" & (j + 1).ToString & ")"
                                    ' Prefixes a backslash and prints no fraction digits, so
                                    ' 250000 becomes "\250000".
                                    Dim NonfuTotalText As String = "\" & NDec(.Item("NofuTotal")).ToString("##########")
                                    Report.Text(TargetKeyNofuTotal, NonfuTotalText)
                                End If
                                ' Bank, branch and Torimatome fields exist only in slot 01, so
                                ' only the first pass writes them.
                                If j = 0 Then
                                    TargetKeyNofuBankName = "NofuBankName(0" & (j + 1).ToString & ")"
                                    Dim NofuBankNameText As String = NStr(.Item("NofuBankName"))
                                    Report.Text(TargetKeyNofuBankName, NofuBankNameText)

                                    TargetKeyNofuShitenName = "NofuShitenName(0" & (j + 1).ToString & ")"
                                    Dim NofuShitenNameText As String = NStr(.Item("NofuShitenName"))
                                    Report.Text(TargetKeyNofuShitenName, NofuShitenNameText)

                                    TargetKeyNofuTorimatomeZipCode = "NofuTorimatomeZipCode(0" & (j + 1).ToString & ")"
                                    Dim NofuTorimatomeZipCodeText As String = NStr(.Item("NofuTorimatomeZipCode"))
                                    Report.Text(TargetKeyNofuTorimatomeZipCode, NofuTorimatomeZipCodeText)

                                    TargetKeyNofuTorimatome = "NofuTorimatome(0" & (j + 1).ToString & ")"
                                    Dim NofuTorimatomedText As String = NStr(.Item("NofuTorimatome"))
                                    Report.Text(TargetKeyNofuTorimatome, NofuTorimatomedText)
                                End If
                            End With
                        End If

                        ' AddressText has no initializer, and VB locals in a loop body keep their
                        ' value between passes. A pass where no branch below assigns it reuses the
                        ' previous slot's text, or Nothing on the first pass.
                        Dim AddressText As String

                        TargetKeyAddress = "Address(0" & (j + 1).ToString & ")"
                        With holData.Tables("M_HtsChihoBasicInfo").Rows(0)
                            ' NofuAddressKbn picks the source. "0" joins Address1 and Address2 of
                            ' the first Komonsaki row with a line break, and only when that table
                            ' has rows. "1" and "3" use HontenAddress and "2" uses ShitenAddress.
                            If NStr(.Item("NofuAddressKbn")) = "0" Then
                                If holData.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                                    AddressText = NStr(holData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address1"))
                                    AddressText &= vbNewLine
                                    AddressText &= NStr(holData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address2"))
                                End If
                            ElseIf NStr(.Item("NofuAddressKbn")) = "1" Then
                                AddressText = NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("HontenAddress"))

                            ElseIf NStr(.Item("NofuAddressKbn")) = "2" Then
                                AddressText = NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("ShitenAddress"))

                            ElseIf NStr(.Item("NofuAddressKbn")) = "3" Then
                                AddressText = NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("HontenAddress"))
                            End If

                            'Jigyosyorendo
                            '専用コードは、NofuAddressKbnが0ではない、かつ処理年度が2025/04/01以降の場合に判断を行う。
                            If NStr(.Item("NofuAddressKbn")) <> "0" AndAlso
                                DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso
                                NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("HontenAddressJigyosyoRendo")) = NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then
                                ' When that test passes, ShitenAddress replaces the Honten choice
                                ' made for "1" or "3". For "2" the text is unchanged.
                                AddressText = NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("ShitenAddress"))
                            End If

                            'Jigyosyorendo
                            If NStr(.Item("NofuAddressKbn")) = "3" AndAlso
                            NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("HontenAddressJigyosyoRendo")) <> NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then
                                ' With "3" and differing JigyosyoRendo codes, branch and
                                ' head-office addresses go into separate fields, the head office
                                ' is marked with the （本社） label, and Address(0n) is not written.
                                ' Note the key spelling HontenAddresss.
                                Report.Text("ShitenAddress(0" & (j + 1).ToString & ")", NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("ShitenAddress")))
                                Report.Text("HonshyaHyoji(0" & (j + 1).ToString & ")", "（本社）")
                                Report.Text("HontenAddresss(0" & (j + 1).ToString & ")", NStr(holData.Tables("M_HtsC20Meisai").Rows(CurrentPage).Item("HontenAddress")))
                            Else

                                ' Every other case writes the single chosen address, including a
                                ' "3" whose two JigyosyoRendo codes match.
                                Report.Text(TargetKeyAddress, AddressText)

                            End If
                        End With

                        ' The fiscal-year, filing-type and due-date fields are skipped entirely
                        ' when M_HtsBasicInfo has no rows.
                        If .Tables("M_HtsBasicInfo").Rows.Count > 0 Then
                            With .Tables("M_HtsBasicInfo").Rows(0)

                                Dim NofushoNendoEraText As String = String.Empty
                                Dim NofushoNendoText As String

                                Dim TargetKeyNofushoNendo As String = "NofushoNendo(0" & (j + 1).ToString & ")"

                                ' When NofuNendoKbn is false, era and year come from ToJigyoNendo
                                ' of the first Komonsaki row, and CDate fails there if that value
                                ' is DBNull. When it is true, they come from the stored
                                ' NofuNendoEra number and NofuNendo.
                                If Not NBool(.Item("NofuNendoKbn")) Then
                                    Dim NofushoNendoEra As JapaneseEra
                                    NofushoNendoEra = dtUtil.ToJapaneseEra(CDate(holData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ToJigyoNendo")))
                                    If Not IsNothing(NofushoNendoEra) Then
                                        NofushoNendoEraText = NofushoNendoEra.Era
                                        NofushoNendoText = Strings.RSetFormat(NofushoNendoEra.Year, "00", 2)
                                    End If
                                Else
                                    NofushoNendoEraText = HtsReportCommon.ConvertEraNumbertToEra(NInt(.Item("NofuNendoEra")))
                                    NofushoNendoText = Strings.RSetFormat(NDec(.Item("NofuNendo")), "00", 2)
                                End If

                                ' {0:D2} yields the same "(01)" to "(03)" suffix as the string
                                ' concatenation used for the other keys.
                                Report.Text(String.Format("NofushoNendoEra({0:D2})", j + 1), NofushoNendoEraText)
                                ' The first year of an era prints as 元: year 1 is padded to "01",
                                ' NInt reads it as 1, and 元 replaces it. Year 7 stays "07".
                                If NInt(NofushoNendoText) = 1 Then
                                    NofushoNendoText = "元"
                                End If
                                Report.Text(TargetKeyNofushoNendo, NofushoNendoText)

                                Dim TargetKeyNofushoShinkokuKbn0 As String = "NofushoShinkokuKbn0(0" & (j + 1).ToString & ")"
                                Dim TargetKeyNofushoShinkokuKbn1 As String = "NofushoShinkokuKbn1(0" & (j + 1).ToString & ")"
                                Dim TargetKeyNofushoShinkokuKbn2 As String = "NofushoShinkokuKbn2(0" & (j + 1).ToString & ")"
                                Dim TargetKeyNofushoShinkokuKbn3 As String = "NofushoShinkokuKbn3(0" & (j + 1).ToString & ")"
                                Dim TargetKeyNofushoShinkokuKbn4 As String = "NofushoShinkokuKbn4(0" & (j + 1).ToString & ")"
                                Dim TargetKeyNofushoShinkokuKbn5 As String = "NofushoShinkokuKbn5(0" & (j + 1).ToString & ")"
                                Dim TargetKeyNofushoShinkokuKbn6 As String = "NofushoShinkokuKbn6(0" & (j + 1).ToString & ")"

                                Dim TargetKeyNofuShinkokuName As String = "NofuShinkokuName(0" & (j + 1).ToString & ")"

                                Dim NofushoShinkokuKbnText As String = NStr(.Item("NofuShinkokuKbn"))

                                ' All seven markers are hidden first, so at most one stays
                                ' visible. A NofuShinkokuKbn outside "0" to "6" leaves all of them
                                ' hidden.
                                Report.Visible(TargetKeyNofushoShinkokuKbn0, False)
                                Report.Visible(TargetKeyNofushoShinkokuKbn1, False)
                                Report.Visible(TargetKeyNofushoShinkokuKbn2, False)
                                Report.Visible(TargetKeyNofushoShinkokuKbn3, False)
                                Report.Visible(TargetKeyNofushoShinkokuKbn4, False)
                                Report.Visible(TargetKeyNofushoShinkokuKbn5, False)
                                Report.Visible(TargetKeyNofushoShinkokuKbn6, False)

                                Select Case NofushoShinkokuKbnText
                                    Case "0"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn0, True)
                                    Case "1"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn1, True)
                                    Case "2"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn2, True)
                                    Case "3"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn3, True)
                                    Case "4"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn4, True)
                                    Case "5"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn5, True)
                                    Case "6"
                                        Report.Visible(TargetKeyNofushoShinkokuKbn6, True)
                                        Dim NofuShinkokuNameText As String = NStr(.Item("NofuShinkokuName"))
                                        ' Only kind "6" carries a free-text name, written to
                                        ' NofuShinkokuName(0n).
                                        Report.Text(TargetKeyNofuShinkokuName, NofuShinkokuNameText)
                                End Select

                                ' The due date is printed unless NokigenNyuryokushinai is set.
                                If Not NBool(.Item("NokigenNyuryokushinai")) Then
                                    Dim TargetKeyNfoshoNokigen As String = "Nokigen(0" & (j + 1).ToString & ")"
                                    Dim NofushoNokigenText As Object = DBNull.Value
                                    ' The filing kind picks the due-date column: "0" and "1" use
                                    ' the interim date, "2" the final date, "3" to "5" the amended
                                    ' date, and "6" the other date. Any other kind keeps DBNull,
                                    ' and nothing is printed.
                                    Select Case NStr(.Item("NofuShinkokuKbn"))
                                        Case "0", "1"
                                            NofushoNokigenText = .Item("NokigenChukanYotei")
                                        Case "2"
                                            NofushoNokigenText = .Item("NokigenKakutei")
                                        Case "3", "4", "5"
                                            NofushoNokigenText = .Item("NokigenShuseiKoseiKettei")
                                        Case "6"
                                            NofushoNokigenText = .Item("NokigenOther")
                                        Case Else
                                    End Select

                                    ' A DBNull date in the chosen column leaves Nokigen(0n) empty.
                                    If Not IsDBNull(NofushoNokigenText) Then
                                        Dim NofushoNokigen As JapaneseEra
                                        NofushoNokigen = dtUtil.ToJapaneseEra(CDate(NofushoNokigenText))
                                        Dim NofushoNokigenTemp As String
                                        If Not IsNothing(NofushoNokigen) Then
                                            ' The result is the era's first character, then the
                                            ' year (元 for year 1), month and day with dots between
                                            ' them. For example, era 令和, year 7, 31 May gives
                                            ' 令07.05.31.
                                            NofushoNokigenTemp = NofushoNokigen.Era.Substring(0, 1)
                                        End If

                                        If NofushoNokigen.Year = 1 Then
                                            NofushoNokigenTemp &= "元."
                                        Else
                                            NofushoNokigenTemp &= NofushoNokigen.Year.ToString("00") & "."
                                        End If

                                        NofushoNokigenTemp &= NofushoNokigen.Month.ToString("00") & "."
                                        NofushoNokigenTemp &= NofushoNokigen.Day.ToString("00")
                                        Report.Text(TargetKeyNfoshoNokigen, NofushoNokigenTemp)
                                    End If

                                End If
                            End With
                        End If

                        '備考表示
                        TargetKeyJigyonen = "FromJigyoNendo(0" & (j + 1).ToString & ")"
                        ' Formats the start of the fiscal period from UserContext.Komonsaki in the
                        ' same way as the due date, then writes it to FromJigyoNendo(0n). Year 1
                        ' again prints as 元.
                        If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
                            Dim FromJigyoNendo As JapaneseEra
                            FromJigyoNendo = dtUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo) '事業年度(From)
                            Dim FromJigyoNendoTemp As String
                            If Not IsNothing(FromJigyoNendo) Then
                                FromJigyoNendoTemp = FromJigyoNendo.Era.Substring(0, 1)
                            End If

                            If FromJigyoNendo.Year = 1 Then
                                FromJigyoNendoTemp &= "元."
                            Else
                                FromJigyoNendoTemp &= FromJigyoNendo.Year.ToString("00") & "."
                            End If

                            FromJigyoNendoTemp &= FromJigyoNendo.Month.ToString("00") & "."
                            FromJigyoNendoTemp &= FromJigyoNendo.Day.ToString("00")
                            Report.Text(TargetKeyJigyonen, FromJigyoNendoTemp)
                        End If

                        Dim TargetKeyToJigyoNendo As String = "ToJigyoNendo(0" & (j + 1).ToString & ")"
                        ' The end of the period is formatted the same way into ToJigyoNendo(0n).
                        ' This value comes from UserContext, not from the Komonsaki table row used
                        ' for the fiscal-year field above.
                        If Not IsDBNull(UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
                            Dim ToJigyoNendo As JapaneseEra
                            ToJigyoNendo = dtUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo) '事業年度(To)
                            Dim ToJigyoNendoTemp As String
                            If Not IsNothing(ToJigyoNendo) Then
                                ToJigyoNendoTemp = ToJigyoNendo.Era.Substring(0, 1)
                            End If

                            If ToJigyoNendo.Year = 1 Then
                                ToJigyoNendoTemp &= "元."
                            Else
                                ToJigyoNendoTemp &= ToJigyoNendo.Year.ToString("00") & "."
                            End If

                            ToJigyoNendoTemp &= ToJigyoNendo.Month.ToString("00") & "."
                            ToJigyoNendoTemp &= ToJigyoNendo.Day.ToString("00")
                            Report.Text(TargetKeyToJigyoNendo, ToJigyoNendoTemp)
                        End If
                    Next j
                End With
            End If

        End Sub
    End Class

End Namespace

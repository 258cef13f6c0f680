' Renders one form page per row of the M_HtsC20x03 table, and each page carries three copies of
' the same field set, whose names end in (01), (02) and (03). OutputEdit drives the loop: it
' stores the row index in CurrentPage, opens the form, picks layers, and then calls EditDataSet
' and PositionSetting before closing the page. EditDataSet reads the page's values through
' CurrentPage, so it depends on OutputEdit having set that field first. It also draws on the first
' rows of M_HtsBasicInfo, M_CmmKomonsakiInfo and M_HtsChihoBasicInfo, and on the period dates in
' UserContext.Komonsaki.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
''' <summary>
''' Overrides the OutputEdit and EditDataSet hooks of HtsEditBase to fill an EngineBase report from
''' the DataSet carried by OutputInfoItem.
''' </summary>
<ClassVersionAttribute("11.4.0")> Public Class HtsYoteiNofuShityoEdit
    Inherits HtsEditBase

    ''' <summary>
    ''' Index of the M_HtsC20x03 row being printed. OutputEdit sets it, and EditDataSet reads every
    ''' per-row value through it, so the two methods share this state across calls.
    ''' </summary>
    Dim CurrentPage As Integer = 0
    Dim PrintShinkokuNenKbn As Boolean = True

    ''' <summary>
    ''' Produces the whole output by opening, filling and closing one form per data row, in that
    ''' order.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Try
            Dim o As DataSet = info.Data

            ' One page is made per row, so a table with no rows opens no form at all; three rows
            ' give pages for indices 0, 1 and 2.
            For i As Integer = 0 To o.Tables("M_HtsC20x03").Rows.Count - 1
                CurrentPage = i
                Report.FormOpen("CorHtsShichosonStd", False)
                ' The layer choice comes from the first M_HtsChihoBasicInfo row, so it is the same
                ' for every page.
                With info.Data.Tables("M_HtsChihoBasicInfo").Rows(0)
                    ' A NofuFormKbn of "0" adds layer D to A, C and E, and "1" omits D; any other
                    ' value sets no layer here.
                    If NStr(.Item("NofuFormKbn")) = "0" Then
                        Report.LayerSet("A,C,D,E")
                    ElseIf NStr(.Item("NofuFormKbn")) = "1" Then
                        Report.LayerSet("A,C,E")
                    End If
                End With

                ' Field values are written before PositionSetting runs, and both run while the
                ' form opened above is still open.
                EditDataSet(Report, info)

                PositionSetting(Report, info)

                Try
                    ' Each page is closed before the next FormOpen, so every iteration pairs one
                    ' open with one close.
                    Report.FormClose()
                Catch ex As Exception
                    Throw ex
                End Try
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Writes the current page's values into the three copies on the form. Each copy's fields are
    ''' addressed by appending "0" &amp; (i + 1) to a base name.
    ''' </summary>
    Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Dim o As DataSet = info.Data

        Dim Data As HtsReportDataHolder
        If Not IsNothing(info.Customize) Then
            Data = info.Customize
        End If

        If Not IsDBNull(o.Tables("M_HtsC20x03")) Then

            If IsDBNull(o.Tables("M_HtsBasicInfo")) = True Then
                Exit Sub
            End If

            If IsDBNull(o.Tables("M_CmmKomonsakiInfo")) = True Then
                Exit Sub
            End If

            If IsDBNull(o.Tables("M_HtsJigyoshoInfo")) = True Then
                Exit Sub
            End If

            If IsDBNull(o.Tables("M_HtsChihoBasicInfo")) = True Then
                Exit Sub
            End If
            ' Returns early only when all five tables are empty at once; when just some are empty,
            ' the per-table row checks below decide which fields get written.
            If o.Tables("M_HtsC20x03").Rows.Count < 1 AndAlso o.Tables("M_HtsBasicInfo").Rows.Count < 1 AndAlso o.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 AndAlso o.Tables("M_HtsJigyoshoInfo").Rows.Count < 1 AndAlso o.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 Then
                Exit Sub
            End If

            ' Turns dates into JapaneseEra values for the fiscal year, the due date and the period
            ' fields.
            Dim dataUtil As New DateUtil()

            ' Each of the three copies gets the same values, except that the bank, branch and
            ' consolidation fields are written only for i = 0, so they appear on the first copy
            ' alone.
            For i As Integer = 0 To 2
                If o.Tables("M_HtsC20x03").Rows.Count > 0 Then

                    ' The row comes from CurrentPage, not from i; i only picks the copy suffix.
                    With o.Tables("M_HtsC20x03").Rows(Me.CurrentPage)
                        Dim strData As String
                        strData = NStr(.Item("NofuShikuchosonCode"))
                        ' For example, i = 1 gives the field name ShikuchosonCode(02).
                        Report.Text("ShikuchosonCode(0" & CType(i + 1, String) & ")", strData)

                        strData = NStr(.Item("TodofukenName"))
                        Report.Text("TodofukenName(0" & CType(i + 1, String) & ")", strData)

                        strData = NStr(.Item("NofuShichosonName"))
                        Report.Text("ShichosonName(0" & CType(i + 1, String) & ")", strData)

                        strData = NStr(.Item("NofuKozaNumber"))
                        Report.Text("NofuKozaNumber(0" & CType(i + 1, String) & ")", strData)

                        strData = NStr(.Item("NofuKanyusya"))
                        Report.Text("NofushoZeimokuNumber(0" & CType(i + 1, String) & ")", strData)

                        Dim komonsakiName As String
                        ' When HojinNameKbn is false, the name comes from the first
                        ' M_CmmKomonsakiInfo row if that table has one; when it is true, the name
                        ' comes from this row's HojinName. If the flag is false and the table is
                        ' empty, komonsakiName stays Nothing.
                        If Not NBool(.Item("HojinNameKbn")) Then
                            If o.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then komonsakiName = NStr(o.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                        Else
                            komonsakiName = NStr(.Item("HojinName"))
                        End If
                        Report.Text("KomonsakiName(0" & CType(i + 1, String) & ")", komonsakiName)

                        strData = NStr(.Item("NofuShoriJiko"))
                        Report.Text("NofushoZeimushoName(0" & CType(i + 1, String) & ")", strData)

                        strData = NStr(.Item("HojinNumber"))
                        ' When NofuKanriNumberKbn is false, HojinNumber is printed; when it is
                        ' true, NofuKanriNumber goes into the same form field instead.
                        If Not NBool(.Item("NofuKanriNumberKbn")) Then
                            Report.Text("HojinNumber(0" & CType(i + 1, String) & ")", strData)
                        Else
                            Report.Text("HojinNumber(0" & CType(i + 1, String) & ")", NStr(.Item("NofuKanriNumber")))
                        End If

                        Dim decData As Decimal
                        decData = NDec(.Item("NofuHojinzei"))
                        ' Each amount goes through RSetFormat with a ten-place digit pattern and a
                        ' width of 11 before it is written.
                        strData = RSetFormat(decData, "##########", 11)
                        Report.Text("NofuHojinzei(0" & CType(i + 1, String) & ")", strData)

                        decData = NDec(.Item("NofuKintowari"))
                        strData = RSetFormat(decData, "##########", 11)
                        Report.Text("NofuKintouwari(0" & CType(i + 1, String) & ")", strData)

                        decData = NDec(.Item("NofuChienkin"))
                        strData = RSetFormat(decData, "##########", 11)
                        Report.Text("NofuEntaikin(0" & CType(i + 1, String) & ")", strData)

                        strData = NStr(.Item("NofuMei"))
                        Report.Text("NofuMei(0" & CType(i + 1, String) & ")", strData)

                        decData = NDec(.Item("NofuKingaku"))
                        strData = RSetFormat(decData, "##########", 11)
                        Report.Text("NofuKingaku(0" & CType(i + 1, String) & ")", strData)

                        ' NofuTotal is written only when it is positive, so for zero or negative
                        ' totals the field is left unset. In Japanese fonts the leading backslash
                        ' shows as the yen sign; for example, 12345 prints as \12345 with no
                        ' grouping separators.
                        If 0 < NDec(.Item("NofuTotal")) Then
                            Report.Text("NofuTotal(0" & CType(i + 1, String) & ")", "\" & NDec(.Item("NofuTotal")).ToString("##########"))
                        End If

                        If i = 0 Then
                            Report.Text("NofuBankName(0" & CType(i + 1, String) & ")", NStr(.Item("NofuBankName")))
                            Report.Text("NofuShitenName(0" & CType(i + 1, String) & ")", NStr(.Item("NofuShitenName")))
                            Report.Text("NofuTorimatomeZipCode(0" & CType(i + 1, String) & ")", NStr(.Item("NofuTorimatomeZipCode")))
                            Report.Text("NofuTorimatome(0" & CType(i + 1, String) & ")", NStr(.Item("NofuTorimatome")))
                        End If
                    End With
                End If

                ' The address source comes from NofuAddressKbn in the first M_HtsChihoBasicInfo
                ' row. "0" joins Address1 and Address2 of the first M_CmmKomonsakiInfo row with
                ' CRLF, "1" and "3" take the current row's HontenAddress, and "2" takes its
                ' ShitenAddress.
                With o.Tables("M_HtsChihoBasicInfo").Rows(0)
                    Dim strAddress As String
                    If NStr(.Item("NofuAddressKbn")) = "0" Then
                        If o.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                            strAddress = NStr(o.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address1"))
                            strAddress += vbCrLf
                            strAddress += NStr(o.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address2"))
                        End If
                    ElseIf NStr(.Item("NofuAddressKbn")) = "1" Then
                        strAddress = NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("HontenAddress"))
                    ElseIf NStr(.Item("NofuAddressKbn")) = "2" Then
                        strAddress = NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("ShitenAddress")) '国保連提供値に支店住所が未定義のため
                    ElseIf NStr(.Item("NofuAddressKbn")) = "3" Then
                        strAddress = NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("HontenAddress"))
                    End If

                    ' This override applies only when the period start in UserContext.Komonsaki is
                    ' on or after a fixed cutoff date, and it replaces the address chosen above
                    ' for kubun "1", "2" and "3" alike.
                    If NStr(.Item("NofuAddressKbn")) <> "0" AndAlso DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("HontenAddressJigyosyoRendo")) = NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then
                        '本社と支店の事業所連番が同じ場合は、支店住所だけを設定する
                        strAddress = NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("ShitenAddress")) '国保連提供値に支店住所が未定義のため
                    End If

                    If NStr(.Item("NofuAddressKbn")) = "3" AndAlso NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("HontenAddressJigyosyoRendo")) <> NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then
                        '支店住所と本社住所の事業所連番が異なる場合であり、
                        '[国保連帳票])[納付書] |住所区分：本社・支店併記[3]が選択されている場合に限り、支店住所と本社住所の両方を設定する
                        Report.Text("ShitenAddress(0" & CType(i + 1, String) & ")", NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("ShitenAddress"))) '国保連提供値に支店住所が未定義のため
                        ' The label written here marks the head-office address that goes on the
                        ' following line.
                        Report.Text("HonshyaHyoji(0" & CType(i + 1, String) & ")", "（本社）")
                        Report.Text("HontenAddresss(0" & CType(i + 1, String) & ")", NStr(o.Tables("M_HtsC20x03").Rows(Me.CurrentPage).Item("HontenAddress")))
                    Else
                        ' Every other case uses the single Address field, including kubun "3" when
                        ' the two JigyosyoRendo values match.
                        Report.Text("Address(0" & CType(i + 1, String) & ")", strAddress)
                    End If
                End With

                ' The fiscal year, filing-kind markers, due date and period dates are written only
                ' when M_HtsBasicInfo has a row.
                If o.Tables("M_HtsBasicInfo").Rows.Count > 0 Then
                    With o.Tables("M_HtsBasicInfo").Rows(0)
                        Dim strDate As String = String.Empty
                        Dim strNendo As String

                        ' When NofuNendoKbn is false, the era and two-digit year come from
                        ' ToJigyoNendo in the first M_CmmKomonsakiInfo row. When it is true, the
                        ' era comes from NofuNendoEra through ConvertEraNumbertToEra and the year
                        ' from NofuNendo.
                        If Not NBool(.Item("NofuNendoKbn")) Then
                            If o.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                                Dim cd1 As JapaneseEra = dataUtil.ToJapaneseEra(CDate(o.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ToJigyoNendo")))
                                If Not IsNothing(cd1) Then
                                    strDate = cd1.Era
                                    strNendo = RSetFormat(cd1.Year, "00", 2)
                                End If
                            End If
                        Else
                            strDate = HtsReportCommon.ConvertEraNumbertToEra(NInt(.Item("NofuNendoEra")))
                            strNendo = RSetFormat(NDec(.Item("NofuNendo")), "00", 2)
                        End If

                        ' The {0:D2} format yields the same (01) to (03) suffix that string
                        ' concatenation builds elsewhere.
                        Report.Text(String.Format("NofushoNendoEra({0:D2})", i + 1), strDate)

                        ' Year 1 of an era is printed as 元; for example, a formatted "01" converts
                        ' to 1 and is replaced.
                        If NInt(strNendo) = 1 Then
                            strNendo = "元"
                        End If
                        Report.Text("NofushoNendo(0" & CType(i + 1, String) & ")", strNendo)

                        ' All seven markers are hidden first so that only the one matching
                        ' NofuShinkokuKbn is shown. A value outside "0" to "6" leaves every marker
                        ' hidden, and "6" also prints the free-text NofuShinkokuName.
                        Report.Visible("NofushoShinkokuKbn0(0" & CType(i + 1, String) & ")", False)
                        Report.Visible("NofushoShinkokuKbn1(0" & CType(i + 1, String) & ")", False)
                        Report.Visible("NofushoShinkokuKbn2(0" & CType(i + 1, String) & ")", False)
                        Report.Visible("NofushoShinkokuKbn3(0" & CType(i + 1, String) & ")", False)
                        Report.Visible("NofushoShinkokuKbn4(0" & CType(i + 1, String) & ")", False)
                        Report.Visible("NofushoShinkokuKbn5(0" & CType(i + 1, String) & ")", False)
                        Report.Visible("NofushoShinkokuKbn6(0" & CType(i + 1, String) & ")", False)

                        Select Case NStr(.Item("NofuShinkokuKbn"))
                            Case "0"
                                Report.Visible("NofushoShinkokuKbn0(0" & CType(i + 1, String) & ")", True)
                            Case "1"
                                Report.Visible("NofushoShinkokuKbn1(0" & CType(i + 1, String) & ")", True)
                            Case "2"
                                Report.Visible("NofushoShinkokuKbn2(0" & CType(i + 1, String) & ")", True)
                            Case "3"
                                Report.Visible("NofushoShinkokuKbn3(0" & CType(i + 1, String) & ")", True)
                            Case "4"
                                Report.Visible("NofushoShinkokuKbn4(0" & CType(i + 1, String) & ")", True)
                            Case "5"
                                Report.Visible("NofushoShinkokuKbn5(0" & CType(i + 1, String) & ")", True)
                            Case "6"
                                Report.Visible("NofushoShinkokuKbn6(0" & CType(i + 1, String) & ")", True)
                                Report.Text("NofuShinkokuName(0" & CType(i + 1, String) & ")", NStr(.Item("NofuShinkokuName")))
                        End Select

                        ' The due date is printed unless NokigenNyuryokushinai is true.
                        If Not NBool(.Item("NokigenNyuryokushinai")) Then
                            Dim cd1 As JapaneseEra
                            Dim kigenNengetsuBi As String
                            Dim strShinkokuKbn As String = NStr(.Item("NofuShinkokuKbn"))
                            Dim obj As Object

                            ' The due-date column depends on the filing kind: "0" and "1" use
                            ' NokigenChukanYotei, "2" uses NokigenKakutei, "3" to "5" use
                            ' NokigenShuseiKoseiKettei, and "6" uses NokigenOther. Any other kind
                            ' leaves obj as Nothing, so the check below skips the field.
                            Select Case strShinkokuKbn
                                Case "0", "1"
                                    obj = .Item("NokigenChukanYotei")
                                Case "2"
                                    obj = .Item("NokigenKakutei")
                                Case "3", "4", "5"
                                    obj = .Item("NokigenShuseiKoseiKettei")
                                Case "6"
                                    obj = .Item("NokigenOther")
                            End Select

                            If Not IsDBNull(obj) AndAlso Not IsNothing(obj) Then
                                cd1 = dataUtil.ToJapaneseEra(CDate(obj))
                                If Not IsNothing(cd1) Then
                                    ' The date text is the first character of the era name,
                                    ' followed by the year (元 for year 1), the month and the day,
                                    ' each two digits and joined by dots. For example, era year 7,
                                    ' month 3, day 31 ends in 07.03.31.
                                    kigenNengetsuBi = cd1.Era.Substring(0, 1)
                                End If
                                If cd1.Year = 1 Then
                                    kigenNengetsuBi += "元."
                                Else
                                    kigenNengetsuBi += cd1.Year.ToString("00") & "."
                                End If
                                kigenNengetsuBi += cd1.Month.ToString("00") & "."
                                kigenNengetsuBi += cd1.Day.ToString("00")
                                Report.Text("Nokigen(0" & CType(i + 1, String) & ")", kigenNengetsuBi)
                            End If
                        End If
                    End With

                    ' The period start and end come from UserContext.Komonsaki, not from the
                    ' DataSet, so they are identical on every page, and they use the same dotted
                    ' era format as the due date.
                    Dim fDate As JapaneseEra
                    Dim fromBi As String
                    Dim toBi As String

                    If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
                        fDate = dataUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
                        If Not IsNothing(fDate) Then
                            fromBi = fDate.Era.Substring(0, 1)
                        End If
                        If fDate.Year = 1 Then
                            fromBi += "元."
                        Else
                            fromBi += fDate.Year.ToString("00") & "."
                        End If
                        fromBi += fDate.Month.ToString("00") & "."
                        fromBi += fDate.Day.ToString("00")

                        Report.Text("FromJigyoNendo(0" & CType(i + 1, String) & ")", fromBi)
                    End If

                    ' The end date is converted separately from the start, so either one can print
                    ' without the other.
                    If Not IsDBNull(UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
                        Dim tDate As JapaneseEra = dataUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)

                        If Not IsNothing(tDate) Then
                            toBi = tDate.Era.Substring(0, 1)
                        End If
                        If tDate.Year = 1 Then
                            toBi += "元."
                        Else
                            toBi += tDate.Year.ToString("00") & "."
                        End If
                        toBi += tDate.Month.ToString("00") & "."
                        toBi += tDate.Day.ToString("00")

                        Report.Text("ToJigyoNendo(0" & CType(i + 1, String) & ")", toBi)
                    End If
                End If

            Next
        End If
    End Sub
End Class
End Namespace

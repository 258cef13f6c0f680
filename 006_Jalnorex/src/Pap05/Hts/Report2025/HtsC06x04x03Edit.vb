' Fills one fixed report form from a single data record. OutputEdit opens a form chosen by the
' Etax flag and pads the input DataSet so both source tables hold at least one row. It then sets
' layers and positions, writes every field, and closes the form. CheckDataSet must run before
' EditDataSet, because EditDataSet rebuilds typed datasets from the same info.Data and
' EditDataSetC06x04x03 reads row 0 without checking the count. ReportCommonInfo.Instance.Etax is
' read several times and switches both the form ID and how several fields are formatted, so it
' should not change during one call. UserContext supplies the period dates, the client name and
' the IDs stamped on padding rows.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Report editor derived from EditBase. The reporting framework calls OutputEdit with an open
    ''' engine and the data for one output item; the private helpers below exist only to serve that
    ''' call.
    ''' </summary>
    <ClassVersionAttribute("1.6.1")>
    Public Class HtsC06x04x03Edit
        Inherits EditBase

        Private Const ClassName As String = "HtsC06x04x03xEdit"

        ''' <summary>
        ''' No state to set up: every method works only on its arguments and on the shared
        ''' UserContext and ReportCommonInfo singletons.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Entry point for one output pass. The order matters: form open, data padding, layers,
        ''' positions, field values, then close. Field names written later belong to the opened
        ''' form, so the form must be open before anything is written.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Two different form IDs exist for the same content. When Etax is set,
            ' EditDataSetC06x04x03 also writes the DEN-* fields, which are expected to exist only
            ' on the form opened here.
            If (ReportCommonInfo.Instance.Etax) Then
                Report.FormOpen("ETC64300", False)
            Else
                Report.FormOpen("HTC64300", False)
            End If

            ' The Finally guarantees FormClose even if padding or field writing throws. FormOpen
            ' sits outside the Try, so a failure inside FormOpen itself skips the close.
            Try
                'データの中身が空だったら空行を入れておく
                CheckDataSet(info.Data)

                '用紙種類の設定
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' This case has no statements, so every PrintSyurui value currently behaves
                    ' the same here.
                    Case PrintSyurui.Syozu
                        'チェックボックスなし
                End Select

                ' The two literals concatenate to "A,B", so both layers are enabled in a single
                ' call.
                Report.LayerSet("A," & "B")
                '位置の設定
                Call PositionSetting(Report, info)
                'データの編集
                Call EditDataSet(Report, info)
            Finally
                ' Runs on both success and exception, keeping the engine from being left with an
                ' open form.
                Report.FormClose()
            End Try

        End Sub

        ''' <summary>
        ''' Copies the two named tables out of info.Data into fresh typed datasets, hands them to
        ''' EditDataSetC06x04x03, and disposes them afterwards. Because it reads info.Data again, it
        ''' sees the placeholder rows that CheckDataSet merged in earlier. The disposals are not in
        ''' a Finally block, so an exception while writing fields skips them.
        ''' </summary>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Dim cmmKomonsaki As New Data2025.CmmKomonsakiInfoData
            Dim C060043 As New Data2025.HtsC06x04x03Data

            ' Merge copies the table named "M_CmmKomonsakiInfo" into the typed dataset, whose own
            ' table of the same name receives the rows. cmmKomonsaki is passed on to
            ' EditDataSetC06x04x03, but the shown code there never reads it.
            cmmKomonsaki.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            ' This table supplies the single row from which EditDataSetC06x04x03 reads every form
            ' value.
            C060043.Merge(info.Data.Tables("M_HtsC06x04x03"))


            ' Field writing happens entirely inside this call. The report engine and info are
            ' passed through unchanged.
            EditDataSetC06x04x03(Report, cmmKomonsaki, C060043, info)


            cmmKomonsaki.Dispose()
            C060043.Dispose()

        End Sub

        ''' <summary>
        ''' Guarantees that each of the two tables in ds has at least one row, so the later Item(0)
        ''' lookup cannot fail on an empty table. It works on typed copies, adds a blank row when a
        ''' copy is empty, and merges the copies back into ds. If a table already has rows, nothing
        ''' is added, and merging the copy back brings no new rows.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            Dim cmmKomonsaki As New Data2025.CmmKomonsakiInfoData
            Dim C060043 As New Data2025.HtsC06x04x03Data

            ' Loading into the typed dataset gives access to the typed row factory and the typed
            ' ID columns used below.
            cmmKomonsaki.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            C060043.Merge(ds.Tables("M_HtsC06x04x03"))

            'データがない場合
            If (0 = cmmKomonsaki.M_CmmKomonsakiInfo.Count) Then
                Dim cmm As Data2025.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                ' NewM_CmmKomonsakiInfoRow creates a row with the table's schema but does not
                ' attach it. The Add call below is what puts it into the table.
                cmm = cmmKomonsaki.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                ' The placeholder is stamped with the current office and client IDs taken from
                ' UserContext, so it carries the same key columns a real row would have.
                cmm.JimushoID = UserContext.JimushoID
                cmm.NaibuID = UserContext.Komonsaki.NaibuID
                cmmKomonsaki.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(cmm)
            End If

            'データがない場合
            If (0 = C060043.M_HtsC06x04x03.Count) Then
                Dim C060043Row As Data2025.HtsC06x04x03Data.M_HtsC06x04x03Row
                ' Same padding as above, for the detail table. This is the row
                ' EditDataSetC06x04x03 will read at index 0 when the input had none, so every
                ' other column stays at its default.
                C060043Row = C060043.M_HtsC06x04x03.NewM_HtsC06x04x03Row
                C060043Row.JimushoID = UserContext.JimushoID
                C060043Row.NaibuID = UserContext.Komonsaki.NaibuID
                C060043.M_HtsC06x04x03.AddM_HtsC06x04x03Row(C060043Row)
            End If


            ' Merging back into the caller's DataSet is what makes the placeholder rows visible to
            ' EditDataSet, which reads from info.Data rather than from these local copies.
            ds.Merge(cmmKomonsaki.M_CmmKomonsakiInfo)
            ds.Merge(C060043.M_HtsC06x04x03)


            ' The local typed datasets are no longer needed once their rows have been merged into
            ' ds.
            cmmKomonsaki.Dispose()
            C060043.Dispose()
        End Sub

        ''' <summary>
        ''' Writes every field of the form from row 0 of the detail table, the client info in
        ''' UserContext, and the Etax flag. Most fields are plain assignments. Decisions are made
        ''' for the purpose label, the combined Etax address strings, visibility of the name fields
        ''' and circles, amounts shown only when non-zero, and how the office counts are rendered.
        ''' </summary>
        Private Sub EditDataSetC06x04x03(ByVal report As EngineBase, _
                                         ByVal common As CmmKomonsakiInfoData, _
                                         ByVal C06x04x03 As HtsC06x04x03Data, _
                                         ByVal info As OutputInfoItem)


            ' Chooses one of four fixed labels for WR-YOUTO from info.ReportSyurui. Any other
            ' value matches no case and leaves the field unwritten.
            Select Case info.ReportSyurui
                Case ReportSyurui.Teishutsu
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.TeishutsuSha
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.JimushoBika
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Bika
                    report.Text("WR-YOUTO", "控用")
            End Select

            ' The period start and end dates are each split into three fields: era-year, month and
            ' day. The same date value is formatted three times with the codes "ggy", "m" and "d".
            Dim komonsaki As KomonsakiSelectData = UserContext.Komonsaki
            report.Text("WR-B000-000-ZGYO-ZGY", CreateDateStringYmd(komonsaki.FromJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(komonsaki.FromJigyoNendo, "d"))
            report.Text("WR-B000-000-ZGYO-IGY", CreateDateStringYmd(komonsaki.ToJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(komonsaki.ToJigyoNendo, "d"))
            report.Text("WA-B000-000-H-MEI", komonsaki.Name)
            komonsaki = Nothing

            ' Item(0) succeeds only because CheckDataSet has already guaranteed at least one row.
            ' Calling this method on an unpadded dataset would throw.
            Dim C06x04x03Row As HtsC06x04x03Data.M_HtsC06x04x03Row = C06x04x03.M_HtsC06x04x03.Item(0)
            ' Writes the raw name into the first name field first. When ShuKbn is "0", the later
            ' write of NShuName replaces it.
            report.Text("WR-C060-043-SYU-KUSHI-01", C06x04x03Row.ShuName)
            ' For Etax only, builds one combined address string. The name gets one suffix when
            ' ShuKbn is "0" and a different suffix for any other value. Then the address is
            ' appended, followed by the chome, ban and go parts, each with its unit literal and
            ' only when that part is non-empty. Example: ShuName "X", ShuKbn "0", ShuAddress "Y",
            ' chome "2", ban "", go "5" gives "X区Y2丁目5号".
            If (ReportCommonInfo.Instance.Etax) Then
                Dim Hyouji As String = ""
                If Not C06x04x03Row.ShuName = "" Then
                    If C06x04x03Row.ShuKbn = "0" Then
                        Hyouji = C06x04x03Row.ShuName & "区"
                    Else
                        Hyouji = C06x04x03Row.ShuName & "市(町村)"
                    End If
                End If
                ' ShuAddress is appended unconditionally, so even with an empty name the string
                ' starts with the address.
                Hyouji = Hyouji + C06x04x03Row.ShuAddress
                If Not C06x04x03Row.ShuAddressChome = "" Then
                    Hyouji = Hyouji + C06x04x03Row.ShuAddressChome + "丁目"
                End If
                If Not C06x04x03Row.ShuAddressBan = "" Then
                    Hyouji = Hyouji + C06x04x03Row.ShuAddressBan + "番"
                End If
                If Not C06x04x03Row.ShuAddressGo = "" Then
                    Hyouji = Hyouji + C06x04x03Row.ShuAddressGo + "号"
                End If
                report.Text("DEN-C060-043-SYU-ADR", Hyouji)
            End If

            ' All count fields use NRSetFormat with a "#" pattern and a width that matches it. The
            ' widths are 2 for the monthly counts, 3 for totals, 6 for headcounts, 8 for annual
            ' figures and 9 for amounts.
            report.Text("WA-C060-043-YU-TUKI", NRSetFormat(C06x04x03Row.NShuTsuki, "###", 3, False))
            report.Text("WA-C060-043-KUNAI-TUKI(01)", NRSetFormat(C06x04x03Row.NTsuki1, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(02)", NRSetFormat(C06x04x03Row.NTsuki2, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(03)", NRSetFormat(C06x04x03Row.NTsuki3, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(04)", NRSetFormat(C06x04x03Row.NTsuki4, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(05)", NRSetFormat(C06x04x03Row.NTsuki5, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(06)", NRSetFormat(C06x04x03Row.NTsuki6, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(07)", NRSetFormat(C06x04x03Row.NTsuki7, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(08)", NRSetFormat(C06x04x03Row.NTsuki8, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(09)", NRSetFormat(C06x04x03Row.NTsuki9, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(10)", NRSetFormat(C06x04x03Row.NTsuki10, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(11)", NRSetFormat(C06x04x03Row.NTsuki11, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(12)", NRSetFormat(C06x04x03Row.NTsuki12, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(13)", NRSetFormat(C06x04x03Row.NTsuki13, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(14)", NRSetFormat(C06x04x03Row.NTsuki14, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(15)", NRSetFormat(C06x04x03Row.NTsuki15, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(16)", NRSetFormat(C06x04x03Row.NTsuki16, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(17)", NRSetFormat(C06x04x03Row.NTsuki17, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(18)", NRSetFormat(C06x04x03Row.NTsuki18, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(19)", NRSetFormat(C06x04x03Row.NTsuki19, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(20)", NRSetFormat(C06x04x03Row.NTsuki20, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(21)", NRSetFormat(C06x04x03Row.NTsuki21, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(22)", NRSetFormat(C06x04x03Row.NTsuki22, "##", 2, False))
            report.Text("WA-C060-043-KUNAI-TUKI(23)", NRSetFormat(C06x04x03Row.NTsuki23, "##", 2, False))

            ' The Up and Down values for each category go to a pair of fields suffixed 1 and 2.
            report.Text("WA-C060-043-TOKS50T-TUK1", NRSetFormat(C06x04x03Row.NSpecialShuOverTsukiUp, "##", 2, False))
            report.Text("WA-C060-043-TOKS50T-TUK2", NRSetFormat(C06x04x03Row.NSpecialShuOverTsukiDown, "##", 2, False))
            report.Text("WA-C060-043-TOKS50I-TUK1", NRSetFormat(C06x04x03Row.NSpecialShuUnderTsukiUp, "##", 2, False))
            report.Text("WA-C060-043-TOKS50I-TUK2", NRSetFormat(C06x04x03Row.NSpecialShuUnderTsukiDown, "##", 2, False))

            report.Text("WA-C060-043-TOKJ50T-TUK1", NRSetFormat(C06x04x03Row.NSpecialJuOverTsukiUp, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50T-TUK2", NRSetFormat(C06x04x03Row.NSpecialJuOverTsukiDown, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50T-KU1", NRSetFormat(C06x04x03Row.NSpecialJuOverKuUp, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50T-KU2", NRSetFormat(C06x04x03Row.NSpecialJuOverKuDown, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50I-TUK1", NRSetFormat(C06x04x03Row.NSpecialJuUnderTsukiUp, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50I-TUK2", NRSetFormat(C06x04x03Row.NSpecialJuUnderTsukiDown, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50I-KU1", NRSetFormat(C06x04x03Row.NSpecialJuUnderKuUp, "##", 2, False))
            report.Text("WA-C060-043-TOKJ50I-KU2", NRSetFormat(C06x04x03Row.NSpecialJuUnderKuDown, "##", 2, False))

            report.Text("WA-C060-043-SHI-DOU-TUKI", NRSetFormat(C06x04x03Row.NOtherDofukenTsuki, "##", 2, False))
            report.Text("WA-C060-043-SHITOKT-TUK1", NRSetFormat(C06x04x03Row.NOtherSpecialOverTsukiUp, "##", 2, False))
            report.Text("WA-C060-043-SHITOKT-TUK2", NRSetFormat(C06x04x03Row.NOtherSpecialOverTsukiDown, "##", 2, False))
            report.Text("WA-C060-043-SHITOKT-KU1", NRSetFormat(C06x04x03Row.NOtherSpecialOverKuUp, "##", 2, False))
            report.Text("WA-C060-043-SHITOKT-KU2", NRSetFormat(C06x04x03Row.NOtherSpecialOverKuDown, "##", 2, False))
            report.Text("WA-C060-043-SHITOKI-TUK1", NRSetFormat(C06x04x03Row.NOtherSpecialUnderTsukiUp, "##", 2, False))
            report.Text("WA-C060-043-SHITOKI-TUK2", NRSetFormat(C06x04x03Row.NOtherSpecialUnderTsukiDown, "##", 2, False))
            report.Text("WA-C060-043-SHITOKI-KU1", NRSetFormat(C06x04x03Row.NOtherSpecialUnderKuUp, "##", 2, False))
            report.Text("WA-C060-043-SHITOKI-KU2", NRSetFormat(C06x04x03Row.NOtherSpecialUnderKuDown, "##", 2, False))

            ' This writes the same field as the NShuTsuki assignment earlier, with the same value
            ' and format, so the result does not change.
            report.Text("WA-C060-043-YU-TUKI", NRSetFormat(C06x04x03Row.NShuTsuki, "###", 3, False))
            report.Text("WA-C060-043-IDO-TUKI", NRSetFormat(C06x04x03Row.NOldTsuki, "###", 3, False))
            ' The 23 numbered headcount fields pair with the 23 monthly count fields above and the
            ' office name fields below, each by index.
            report.Text("WA-C060-043-KUNAI-NIN(01)", NRSetFormat(C06x04x03Row.NJugyoshaTotal1, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(02)", NRSetFormat(C06x04x03Row.NJugyoshaTotal2, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(03)", NRSetFormat(C06x04x03Row.NJugyoshaTotal3, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(04)", NRSetFormat(C06x04x03Row.NJugyoshaTotal4, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(05)", NRSetFormat(C06x04x03Row.NJugyoshaTotal5, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(06)", NRSetFormat(C06x04x03Row.NJugyoshaTotal6, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(07)", NRSetFormat(C06x04x03Row.NJugyoshaTotal7, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(08)", NRSetFormat(C06x04x03Row.NJugyoshaTotal8, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(09)", NRSetFormat(C06x04x03Row.NJugyoshaTotal9, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(10)", NRSetFormat(C06x04x03Row.NJugyoshaTotal10, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(11)", NRSetFormat(C06x04x03Row.NJugyoshaTotal11, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(12)", NRSetFormat(C06x04x03Row.NJugyoshaTotal12, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(13)", NRSetFormat(C06x04x03Row.NJugyoshaTotal13, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(14)", NRSetFormat(C06x04x03Row.NJugyoshaTotal14, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(15)", NRSetFormat(C06x04x03Row.NJugyoshaTotal15, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(16)", NRSetFormat(C06x04x03Row.NJugyoshaTotal16, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(17)", NRSetFormat(C06x04x03Row.NJugyoshaTotal17, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(18)", NRSetFormat(C06x04x03Row.NJugyoshaTotal18, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(19)", NRSetFormat(C06x04x03Row.NJugyoshaTotal19, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(20)", NRSetFormat(C06x04x03Row.NJugyoshaTotal20, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(21)", NRSetFormat(C06x04x03Row.NJugyoshaTotal21, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(22)", NRSetFormat(C06x04x03Row.NJugyoshaTotal22, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-NIN(23)", NRSetFormat(C06x04x03Row.NJugyoshaTotal23, "######", 6, False))
            report.Text("WA-C060-043-KUNAI-KEI", NRSetFormat(C06x04x03Row.NJugyoshaSumTotal, "######", 6, False))
            ' Each annual figure is written only when at least one of its paired calculated
            ' amounts is non-zero. Example: with SpecialShuOverCalcUp = 0 and
            ' SpecialShuOverCalcDown = 0, TOKS50T-RITU is never written and stays blank even if
            ' NSpecialShuOverNengaku holds a value.
            If C06x04x03Row.SpecialShuOverCalcUp <> 0 OrElse C06x04x03Row.SpecialShuOverCalcDown <> 0 Then
                report.Text("WA-C060-043-TOKS50T-RITU", NRSetFormat(C06x04x03Row.NSpecialShuOverNengaku, "########", 8, False))
            End If
            If C06x04x03Row.SpecialShuUnderCalcUp <> 0 OrElse C06x04x03Row.SpecialShuUnderCalcDown <> 0 Then
                report.Text("WA-C060-043-TOKS50I-RITU", NRSetFormat(C06x04x03Row.NSpecialShuUnderNengaku, "########", 8, False))
            End If
            If C06x04x03Row.SpecialJuOverCalcUp <> 0 OrElse C06x04x03Row.SpecialJuOverCalcDown <> 0 Then
                report.Text("WA-C060-043-TOKJ50T-RITU", NRSetFormat(C06x04x03Row.NSpecialJuOverNengaku, "########", 8, False))
            End If
            If C06x04x03Row.SpecialJuUnderCalcUp <> 0 OrElse C06x04x03Row.SpecialJuUnderCalcDown <> 0 Then
                report.Text("WA-C060-043-TOKJ50I-RITU", NRSetFormat(C06x04x03Row.NSpecialJuUnderNengaku, "########", 8, False))
            End If
            ' This category has a single calculated amount rather than an Up/Down pair, so only
            ' that one value is tested.
            If C06x04x03Row.OtherDofukenCalc <> 0 Then
                report.Text("WA-C060-043-SHI-DOU-RITU", NRSetFormat(C06x04x03Row.NOtherDofukenNengaku, "########", 8, False))
            End If
            If C06x04x03Row.OtherSpecialOverCalcUp <> 0 OrElse C06x04x03Row.OtherSpecialOverCalcDown <> 0 Then
                report.Text("WA-C060-043-SHITOKT-RITU", NRSetFormat(C06x04x03Row.NOtherSpecialOverNengaku, "########", 8, False))
            End If
            If C06x04x03Row.OtherSpecialUnderCalcUp <> 0 OrElse C06x04x03Row.OtherSpecialUnderCalcDown <> 0 Then
                report.Text("WA-C060-043-SHITOKI-RITU", NRSetFormat(C06x04x03Row.NOtherSpecialUnderNengaku, "########", 8, False))
            End If
            ' Unlike the other headcount fields, this one uses a pattern with a comma separator
            ' while keeping a width of 6.
            report.Text("WA-C060-043-JUGYO-NIN", NRSetFormat(C06x04x03Row.NShuJugyoshaTotal, "##,###", 6, False))
            ' The amount fields are the only calls in this method that pass True as the last
            ' NRSetFormat argument. They all use width 9 with a seven-"#" pattern.
            report.Text("WA-C060-043-TOKS50T-ZEI1", NRSetFormat(C06x04x03Row.NSpecialShuOverCalcUp, "#######", 9, True))
            report.Text("WA-C060-043-TOKS50T-ZEI2", NRSetFormat(C06x04x03Row.NSpecialShuOverCalcDown, "#######", 9, True))
            report.Text("WA-C060-043-TOKS50I-ZEI1", NRSetFormat(C06x04x03Row.NSpecialShuUnderCalcUp, "#######", 9, True))
            report.Text("WA-C060-043-TOKS50I-ZEI2", NRSetFormat(C06x04x03Row.NSpecialShuUnderCalcDown, "#######", 9, True))
            report.Text("WA-C060-043-TOKJ50T-ZEI1", NRSetFormat(C06x04x03Row.NSpecialJuOverCalcUp, "#######", 9, True))
            report.Text("WA-C060-043-TOKJ50T-ZEI2", NRSetFormat(C06x04x03Row.NSpecialJuOverCalcDown, "#######", 9, True))
            report.Text("WA-C060-043-TOKJ50I-ZEI1", NRSetFormat(C06x04x03Row.NSpecialJuUnderCalcUp, "#######", 9, True))
            report.Text("WA-C060-043-TOKJ50I-ZEI2", NRSetFormat(C06x04x03Row.NSpecialJuUnderCalcDown, "#######", 9, True))
            report.Text("WA-C060-043-SHI-DOU-ZEI", NRSetFormat(C06x04x03Row.NOtherDofukenCalc, "#######", 9, True))
            report.Text("WA-C060-043-SHITOKT-ZEI1", NRSetFormat(C06x04x03Row.NOtherSpecialOverCalcUp, "#######", 9, True))
            report.Text("WA-C060-043-SHITOKT-ZEI2", NRSetFormat(C06x04x03Row.NOtherSpecialOverCalcDown, "#######", 9, True))
            report.Text("WA-C060-043-SHITOKI-ZEI1", NRSetFormat(C06x04x03Row.NOtherSpecialUnderCalcUp, "#######", 9, True))
            report.Text("WA-C060-043-SHITOKI-ZEI2", NRSetFormat(C06x04x03Row.NOtherSpecialUnderCalcDown, "#######", 9, True))
            report.Text("WA-C060-043-SHITYO-KEI", NRSetFormat(C06x04x03Row.NKintowariGaku, "#######", 9, True))

            ' Both name variants are hidden first, so at most one is shown afterwards. With a
            ' ShuKbn other than "0" or "1", both stay hidden.
            report.Visible("WR-C060-043-SYU-KUSHI-01", False)
            report.Visible("CWR-C060-043-SYU-KUSHI-02", False)

            ' For ShuKbn "0", the first name field is shown and overwritten with NShuName,
            ' replacing the ShuName written earlier.
            If C06x04x03Row.ShuKbn = "0" Then
                report.Visible("WR-C060-043-SYU-KUSHI-01", True)
                report.Text("WR-C060-043-SYU-KUSHI-01", C06x04x03Row.NShuName)
            End If

            If C06x04x03Row.ShuKbn = "1" Then
                report.Visible("CWR-C060-043-SYU-KUSHI-02", True)
                report.Text("WR-C060-043-SYU-KUSHI-02", C06x04x03Row.NShuName)
            End If


            report.Text("WA-C060-043-SYU-ADR", C06x04x03Row.ShuAddress)
            report.Text("WA-C060-043-SYU-TYO", C06x04x03Row.ShuAddressChome)
            report.Text("WA-C060-043-SYU-BAN", C06x04x03Row.ShuAddressBan)
            report.Text("WA-C060-043-SYU-GO", C06x04x03Row.ShuAddressGo)
            report.Text("WA-C060-043-BIKOU", C06x04x03Row.Biko)
            report.Text("WA-C060-043-HAI-ADR", C06x04x03Row.HaishiAddress)
            ' The date fields are split into era-year, month and day exactly like the period dates
            ' above.
            report.Text("HaishiDate-GY", CreateDateStringYmd(C06x04x03Row.NHaishiDate, "ggy"))
            report.Text("HaishiDate-M", CreateDateStringYmd(C06x04x03Row.NHaishiDate, "m"))
            report.Text("HaishiDate-D", CreateDateStringYmd(C06x04x03Row.NHaishiDate, "d"))
            report.Text("WA-C060-043-HAI-MEI", C06x04x03Row.HaishiName)


            ' Office-location counts are shown differently per form. The Etax form gets the raw
            ' value through NullReplace.NStr. The other form gets setJimushoKasho's wrapped text,
            ' which is blank for DBNull or zero. Each field name maps to its own column, so the
            ' mixed numeric order of the calls has no effect.
            If (ReportCommonInfo.Instance.Etax) Then
                report.Text("WR-C060-043-KUNAI-SOTO(01)", NullReplace.NStr(C06x04x03Row.NJimushoKasho1))
                report.Text("WR-C060-043-KUNAI-SOTO(10)", NullReplace.NStr(C06x04x03Row.NJimushoKasho10))
                report.Text("WR-C060-043-KUNAI-SOTO(11)", NullReplace.NStr(C06x04x03Row.NJimushoKasho11))
                report.Text("WR-C060-043-KUNAI-SOTO(12)", NullReplace.NStr(C06x04x03Row.NJimushoKasho12))
                report.Text("WR-C060-043-KUNAI-SOTO(13)", NullReplace.NStr(C06x04x03Row.NJimushoKasho13))
                report.Text("WR-C060-043-KUNAI-SOTO(14)", NullReplace.NStr(C06x04x03Row.NJimushoKasho14))
                report.Text("WR-C060-043-KUNAI-SOTO(15)", NullReplace.NStr(C06x04x03Row.NJimushoKasho15))
                report.Text("WR-C060-043-KUNAI-SOTO(16)", NullReplace.NStr(C06x04x03Row.NJimushoKasho16))
                report.Text("WR-C060-043-KUNAI-SOTO(17)", NullReplace.NStr(C06x04x03Row.NJimushoKasho17))
                report.Text("WR-C060-043-KUNAI-SOTO(18)", NullReplace.NStr(C06x04x03Row.NJimushoKasho18))
                report.Text("WR-C060-043-KUNAI-SOTO(19)", NullReplace.NStr(C06x04x03Row.NJimushoKasho19))
                report.Text("WR-C060-043-KUNAI-SOTO(02)", NullReplace.NStr(C06x04x03Row.NJimushoKasho2))
                report.Text("WR-C060-043-KUNAI-SOTO(20)", NullReplace.NStr(C06x04x03Row.NJimushoKasho20))
                report.Text("WR-C060-043-KUNAI-SOTO(21)", NullReplace.NStr(C06x04x03Row.NJimushoKasho21))
                report.Text("WR-C060-043-KUNAI-SOTO(22)", NullReplace.NStr(C06x04x03Row.NJimushoKasho22))
                report.Text("WR-C060-043-KUNAI-SOTO(23)", NullReplace.NStr(C06x04x03Row.NJimushoKasho23))
                report.Text("WR-C060-043-KUNAI-SOTO(03)", NullReplace.NStr(C06x04x03Row.NJimushoKasho3))
                report.Text("WR-C060-043-KUNAI-SOTO(04)", NullReplace.NStr(C06x04x03Row.NJimushoKasho4))
                report.Text("WR-C060-043-KUNAI-SOTO(05)", NullReplace.NStr(C06x04x03Row.NJimushoKasho5))
                report.Text("WR-C060-043-KUNAI-SOTO(06)", NullReplace.NStr(C06x04x03Row.NJimushoKasho6))
                report.Text("WR-C060-043-KUNAI-SOTO(07)", NullReplace.NStr(C06x04x03Row.NJimushoKasho7))
                report.Text("WR-C060-043-KUNAI-SOTO(08)", NullReplace.NStr(C06x04x03Row.NJimushoKasho8))
                report.Text("WR-C060-043-KUNAI-SOTO(09)", NullReplace.NStr(C06x04x03Row.NJimushoKasho9))
            Else
                ' Through setJimushoKasho, a count of 3 becomes "(外3箇所)", while 0 or DBNull
                ' becomes an empty string.
                report.Text("WR-C060-043-KUNAI-SOTO(01)", setJimushoKasho(C06x04x03Row.NJimushoKasho1, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(10)", setJimushoKasho(C06x04x03Row.NJimushoKasho10, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(11)", setJimushoKasho(C06x04x03Row.NJimushoKasho11, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(12)", setJimushoKasho(C06x04x03Row.NJimushoKasho12, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(13)", setJimushoKasho(C06x04x03Row.NJimushoKasho13, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(14)", setJimushoKasho(C06x04x03Row.NJimushoKasho14, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(15)", setJimushoKasho(C06x04x03Row.NJimushoKasho15, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(16)", setJimushoKasho(C06x04x03Row.NJimushoKasho16, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(17)", setJimushoKasho(C06x04x03Row.NJimushoKasho17, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(18)", setJimushoKasho(C06x04x03Row.NJimushoKasho18, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(19)", setJimushoKasho(C06x04x03Row.NJimushoKasho19, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(02)", setJimushoKasho(C06x04x03Row.NJimushoKasho2, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(20)", setJimushoKasho(C06x04x03Row.NJimushoKasho20, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(21)", setJimushoKasho(C06x04x03Row.NJimushoKasho21, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(22)", setJimushoKasho(C06x04x03Row.NJimushoKasho22, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(23)", setJimushoKasho(C06x04x03Row.NJimushoKasho23, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(03)", setJimushoKasho(C06x04x03Row.NJimushoKasho3, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(04)", setJimushoKasho(C06x04x03Row.NJimushoKasho4, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(05)", setJimushoKasho(C06x04x03Row.NJimushoKasho5, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(06)", setJimushoKasho(C06x04x03Row.NJimushoKasho6, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(07)", setJimushoKasho(C06x04x03Row.NJimushoKasho7, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(08)", setJimushoKasho(C06x04x03Row.NJimushoKasho8, 10))
                report.Text("WR-C060-043-KUNAI-SOTO(09)", setJimushoKasho(C06x04x03Row.NJimushoKasho9, 10))
            End If

            ' The 23 office name fields are written as plain strings with no formatting or null
            ' replacement.
            report.Text("WA-C060-043-KUNAI-MEI(01)", C06x04x03Row.JimushoName1)
            report.Text("WA-C060-043-KUNAI-MEI(10)", C06x04x03Row.JimushoName10)
            report.Text("WA-C060-043-KUNAI-MEI(11)", C06x04x03Row.JimushoName11)
            report.Text("WA-C060-043-KUNAI-MEI(12)", C06x04x03Row.JimushoName12)
            report.Text("WA-C060-043-KUNAI-MEI(13)", C06x04x03Row.JimushoName13)
            report.Text("WA-C060-043-KUNAI-MEI(14)", C06x04x03Row.JimushoName14)
            report.Text("WA-C060-043-KUNAI-MEI(15)", C06x04x03Row.JimushoName15)
            report.Text("WA-C060-043-KUNAI-MEI(16)", C06x04x03Row.JimushoName16)
            report.Text("WA-C060-043-KUNAI-MEI(17)", C06x04x03Row.JimushoName17)
            report.Text("WA-C060-043-KUNAI-MEI(18)", C06x04x03Row.JimushoName18)
            report.Text("WA-C060-043-KUNAI-MEI(19)", C06x04x03Row.JimushoName19)
            report.Text("WA-C060-043-KUNAI-MEI(02)", C06x04x03Row.JimushoName2)
            report.Text("WA-C060-043-KUNAI-MEI(20)", C06x04x03Row.JimushoName20)
            report.Text("WA-C060-043-KUNAI-MEI(21)", C06x04x03Row.JimushoName21)
            report.Text("WA-C060-043-KUNAI-MEI(22)", C06x04x03Row.JimushoName22)
            report.Text("WA-C060-043-KUNAI-MEI(23)", C06x04x03Row.JimushoName23)
            report.Text("WA-C060-043-KUNAI-MEI(03)", C06x04x03Row.JimushoName3)
            report.Text("WA-C060-043-KUNAI-MEI(04)", C06x04x03Row.JimushoName4)
            report.Text("WA-C060-043-KUNAI-MEI(05)", C06x04x03Row.JimushoName5)
            report.Text("WA-C060-043-KUNAI-MEI(06)", C06x04x03Row.JimushoName6)
            report.Text("WA-C060-043-KUNAI-MEI(07)", C06x04x03Row.JimushoName7)
            report.Text("WA-C060-043-KUNAI-MEI(08)", C06x04x03Row.JimushoName8)
            report.Text("WA-C060-043-KUNAI-MEI(09)", C06x04x03Row.JimushoName9)

            report.Text("WA-C060-043-JU-SHI", C06x04x03Row.JuAddress)
            report.Text("WA-C060-043-JU-ADR", C06x04x03Row.JuAddressSub)
            ' The single location count here follows the same Etax versus non-Etax rule as the
            ' numbered counts above.
            If (ReportCommonInfo.Instance.Etax) Then
                report.Text("WR-C060-043-JU-IGAI", NullReplace.NStr(C06x04x03Row.NJuJimushoKasho))
            Else
                report.Text("WR-C060-043-JU-IGAI", setJimushoKasho(C06x04x03Row.NJuJimushoKasho, 10))
            End If
            ' All three circles are hidden first, then at most one is shown. Nothing is shown when
            ' JuAddress is blank after trimming, or when the trimmed JuKbn is not "0", "1" or "2".
            report.Visible("CIRCLE-SHI", False)
            report.Visible("CIRCLE-TYOU", False)
            report.Visible("CIRCLE-SON", False)
            If Not String.Empty.Equals(Trim(C06x04x03Row.JuAddress)) Then
                If "0".Equals(Trim(C06x04x03Row.JuKbn)) Then
                    report.Visible("CIRCLE-SHI", True)
                ElseIf "1".Equals(Trim(C06x04x03Row.JuKbn)) Then
                    report.Visible("CIRCLE-TYOU", True)
                ElseIf "2".Equals(Trim(C06x04x03Row.JuKbn)) Then
                    report.Visible("CIRCLE-SON", True)
                End If
            End If
            ' For Etax only, builds one address string. JuAddress gets a suffix chosen by the
            ' trimmed JuKbn: "0", "1" or "2". Any other code adds no suffix. JuAddressSub is
            ' always appended. Example: JuAddress "A", JuKbn "1", JuAddressSub "B" gives "A町B".
            If (ReportCommonInfo.Instance.Etax) Then
                Dim Hyouji As String = C06x04x03Row.JuAddress
                If Not C06x04x03Row.JuAddress = "" Then
                    Select Case Trim(C06x04x03Row.JuKbn)
                        Case "0"
                            Hyouji = Hyouji & "市"
                        Case "1"
                            Hyouji = Hyouji & "町"
                        Case "2"
                            Hyouji = Hyouji & "村"
                    End Select
                End If
                Hyouji = Hyouji + C06x04x03Row.JuAddressSub
                report.Text("DEN-C060-043-JU-ADR", Hyouji)
            End If

            report.Text("WA-C060-043-JU-MEI", C06x04x03Row.JuName)
            report.Text("WA-C060-043-IDO-ADR", C06x04x03Row.OldAddress)
            report.Text("OldDate-GY", CreateDateStringYmd(C06x04x03Row.NOldDate, "ggy"))
            report.Text("OldDate-M", CreateDateStringYmd(C06x04x03Row.NOldDate, "m"))
            report.Text("OldDate-D", CreateDateStringYmd(C06x04x03Row.NOldDate, "d"))
            report.Text("WA-C060-043-IDO-MEI", C06x04x03Row.OldName)
            report.Text("WA-C060-043-SET-ADR", C06x04x03Row.SecchiAddress)
            report.Text("WR-C060-043-SET-GY", CreateDateStringYmd(C06x04x03Row.NSecchiDate, "ggy"))
            report.Text("WA-C060-043-SET-MM", CreateDateStringYmd(C06x04x03Row.NSecchiDate, "m"))
            report.Text("WA-C060-043-SET-DD", CreateDateStringYmd(C06x04x03Row.NSecchiDate, "d"))
            report.Text("WA-C060-043-SET-MEI", C06x04x03Row.SecchiName)
            '＠記載事項　20140728
            If (ReportCommonInfo.Instance.Etax) Then
                ' For Etax only, the period start and end dates are each written as one run of
                ' digits: year with pattern "####" and width 4, followed by month and day with
                ' pattern "00" and width 2. These come directly from UserContext rather than from
                ' the local variable, which was cleared above.
                report.Text("DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) + NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) + NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) + NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) + NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If
            C06x04x03Row = Nothing
        End Sub

        ''' <summary>
        ''' Turns an office-location count into display text for the non-Etax form. DBNull and zero
        ''' both give an empty string, so the field stays blank. Any other value is wrapped in fixed
        ''' literal text around its CStr form. CInt converts the value first, so a value that cannot
        ''' be converted to an integer throws. The length argument is not read.
        ''' </summary>
        Private Shared Function setJimushoKasho(ByVal source As Object, ByVal length As Integer) As String
            If source Is DBNull.Value Then
                Return ""
            End If

            If CInt(source) = 0 Then
                Return ""
            Else
                Return "(外" + CStr(source) + "箇所)"
            End If
        End Function

        ''' <summary>
        ''' Joins the era-year, month and day parts of a date with their unit literals into one
        ''' string. It returns an empty string for DBNull, before any formatting call is made.
        ''' </summary>
        Private Shared Function CreateDateStringYmdEdit(ByVal dt As Object) As String
            If dt Is DBNull.Value Then
                Return ""
            End If
            Return CreateDateStringYmd(dt, "ggy") & "年" & CreateDateStringYmd(dt, "m") & "月" _
            & CreateDateStringYmd(dt, "d") & "日"
        End Function


    End Class
End Namespace

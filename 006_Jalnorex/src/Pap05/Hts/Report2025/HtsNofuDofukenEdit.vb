' Fills a prefectural payment-slip form once for each row of a payment table, and writes each row
' into three copies of the slip on that form. OutputEdit walks the rows and opens the
' "CORHtsDoufukenStd" form. It then picks layers and calls EditDataSet, PositionSetting and
' FormClose in that order for each row. The row in use reaches EditDataSet through the CurrentPage
' field rather than as an argument, so EditDataSet reads whichever row OutputEdit last set. Both
' methods call getHts06xName, so they read the same table: M_HtsC06 or M_HtsC06Sono2, chosen from
' the basic-info row.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025
Imports System.Windows.Forms
Namespace Pap05.Hts.Report2025
<ClassVersion("11.4.1")>
Public Class HtsNofuDofukenEdit
    Inherits HtsEditBase

    ''' <summary>
    ''' 出力する納付書の番号
    ''' </summary>
    Private CurrentPage As Integer = 0

    Private PrintShinkokuNenKbn As Boolean = True

    ''' <summary>
    ''' 出力実行(実際に帳票エンジンのメソッドを呼び出す処理)
    ''' </summary>
    ''' <param name="Report">現在出力中の帳票エンジン</param>
    ''' <param name="info">出力データをまとめたオブジェクト</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' Exceptions from any step, including a failed FormClose, are rethrown to the caller. A
        ' failure on one row stops every remaining row.
        Try
            Dim shinkokuPage As Integer
            Dim data = info.Data
            Dim chihoInfoData As New HtsChihoBasicInfoData
            ' Only the first row of M_HtsChihoBasicInfo is consulted, here and in EditDataSet.
            ' Form-wide choices such as layers and address source come from that single row.
            chihoInfoData.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            Dim NofuNewYoshikiSelectKbn = chihoInfoData.M_HtsChihoBasicInfo(0).NofuNewYoshikiSelectKbn

            Dim nofuHts As String = Me.getHts06xName(data)

            ' One form is produced per row of the selected table. With no rows the loop body never
            ' runs and no form is opened.
            For shinkokuPage = 0 To data.Tables(nofuHts).Rows.Count - 1
                ' EditDataSet indexes the table with CurrentPage for every row field and address,
                ' so this must be set before EditDataSet is called.
                CurrentPage = shinkokuPage

                ' Each row gets its own open/close pair, and EditDataSet and PositionSetting write
                ' into the form opened here.
                Report.FormOpen("CORHtsDoufukenStd", False)

                With info.Data.Tables("M_HtsChihoBasicInfo").Rows(0)
                    ' NofuFormKbn "0" turns on layers A,B,C,E,F,G, and "1" turns on the same set
                    ' without C. Any other value makes no LayerSet call, leaving the layers as
                    ' FormOpen left them.
                    If NStr(.Item("NofuFormKbn")) = "0" Then
                        Report.LayerSet("A,B,C,E,F,G")
                    ElseIf NStr(.Item("NofuFormKbn")) = "1" Then
                        Report.LayerSet("A,B,E,F,G")
                    End If
                End With

                ' Text is written first, then PositionSetting runs, then the form is closed to
                ' finish the row.
                Me.EditDataSet(Report, info)

                Me.PositionSetting(Report, info)

                Try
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
    ''' 帳票に設定するデータセットの内容を整形する(PrintClassがあれば、そのメソッドを呼ぶ処理)
    ''' </summary>
    ''' <param name="Report">編集対象の帳票エンジン</param>
    ''' <param name="info">編集対象のデータセットを保持する情報格納クラス</param>
    Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' Writes the row at CurrentPage into three copies of the slip, told apart by a two-digit
        ' suffix on every field name.
        Dim data As DataSet = info.Data

        Dim infoHolder As HtsReportDataHolder


        ' Same table choice as OutputEdit, so CurrentPage indexes the table whose rows OutputEdit
        ' counted.
        Dim nofuHts As String = Me.getHts06xName(data)


        If Not IsNothing(info.Customize) Then
            infoHolder = info.Customize
        End If

        If IsDBNull(data.Tables(nofuHts)) _
                Or IsDBNull(data.Tables("M_HtsBasicInfo")) _
                Or IsDBNull(data.Tables("M_HtsJigyoshoInfo")) _
                Or IsDBNull(data.Tables("M_HtsChihoBasicInfo")) Then
            Exit Sub
        End If

        ' The conditions are joined with And, so the method returns early only when all four
        ' tables are empty. If any one has rows, filling continues, and later blocks check only
        ' some of the tables they read.
        If data.Tables(nofuHts).Rows.Count() < 1 _
            And data.Tables("M_HtsBasicInfo").Rows.Count() < 1 _
            And data.Tables("M_HtsJigyoshoInfo").Rows.Count() < 1 _
            And data.Tables("M_HtsChihoBasicInfo").Rows.Count() < 1 Then
            Exit Sub
        End If

        ' One converter is shared by every Japanese-era conversion below.
        Dim dt As New DateUtil

        Dim JigyoNendoEra As String
        Dim JigyoNendo As String
        Dim NengapGengo As String
        Dim Nengap As Object
        Dim NofushoNendo As String

        For Index As Integer = 0 To 2

            Dim TodofukenCode As String
            Dim TodofukenName As String
            Dim NofuKozaNumber As String
            Dim NofushoZeimokuNumber As String
            Dim NofushoZeimushoName As String
            Dim HojinName As String
            Dim KomonsakiName As String

            Dim KazeiJimusho As String
            Dim HojinNumber As String

            Dim NofudofuHojinzei As String
            Dim NofudofuKintouwari As String
            Dim NofudofuEntaikin As String
            Dim NofudofuTotal As String


            Dim NofuJigyoShotokuwari As String
            Dim NofuJigyoFukakatiwari As String
            Dim NofuJigyoShihonwari As String
            Dim NofuJigyoShunyuwari As String

            Dim NofuJigyoChihoHojintokubetu As String
            Dim NofuJigyoChihoHojintokubetuTotal As String
            Dim NofuJigyoEntaikin As String

            Dim NofuJigyoKashoShinkokuKasan As String
            Dim NofuJigyoFushinkokuKasan As String
            Dim NofuJigyoJukasan As String
            Dim NofuJigyoTotal As String

            Dim NofuBankName As String
            Dim NofuShitenName As String
            Dim NofuTorimatomeZipCode As String
            Dim NofuTorimatome As String

            Dim AddressOuteput As String

            Dim NofuShinkokuKbn As String
            Dim NofushoNendoEra As String

            ' With no payment rows, all per-row fields are skipped, but the address, year,
            ' filing-kind and business-year blocks below still run for each copy.
            If data.Tables(nofuHts).Rows.Count > 0 Then

                With data.Tables(nofuHts).Rows(CurrentPage)


                    TodofukenCode = NStr(.Item("NofuTodofukenCode"))
                    Report.Text("TodofukenCode(0" & (Index + 1).ToString() & ")", TodofukenCode)

                    TodofukenName = NStr(.Item("TodofukenName"))
                    Report.Text("TodofukenName(0" & (Index + 1).ToString() & ")", TodofukenName)

                    NofuKozaNumber = NStr(.Item("NofuKozaNumber"))
                    Report.Text("NofuKozaNumber(0" & (Index + 1).ToString() & ")", NofuKozaNumber)

                    ' Field and column names differ here: NofushoZeimokuNumber is filled from
                    ' column NofuKanyusha, and NofushoZeimushoName further down is filled from
                    ' NofuShoriJiko.
                    NofushoZeimokuNumber = NStr(.Item("NofuKanyusha"))
                    Report.Text("NofushoZeimokuNumber(0" & (Index + 1).ToString() & ")", NofushoZeimokuNumber)


                    ' The name is reset for each copy. It is taken from the first
                    ' M_CmmKomonsakiInfo row when HojinNameKbn is false, or from the row's own
                    ' HojinName otherwise.
                    HojinName = ""
                    KomonsakiName = ""

                    '本社の場合、2行に区切るので処理対応
                    If NBool(.Item("HojinNameKbn")) = False Then
                        HojinName = NStr(data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                    Else
                        HojinName = NStr(.Item("HojinName"))
                    End If

                    ' With address choice "3" and differing HontenAddressJigyosyoRendo and
                    ' ShitenAddressJigyosyoRendo values, the name goes to the HojinName field,
                    ' which pairs with the two-address output written later. Otherwise it goes to
                    ' KomonsakiName. The same name text is written either way.
                    If NStr(data.Tables("M_HtsChihoBasicInfo").Rows(0).Item("NofuAddressKbn")) = "3" AndAlso _
                        NStr(.Item("HontenAddressJigyosyoRendo")) <> NStr(.Item("ShitenAddressJigyosyoRendo")) Then
                        KomonsakiName = "HojinName(0" & (Index + 1).ToString() & ")"
                        Report.Text(KomonsakiName, HojinName)
                    Else
                        KomonsakiName = "KomonsakiName(0" & (Index + 1).ToString() & ")"
                        Report.Text(KomonsakiName, HojinName)
                    End If

                    NofushoZeimushoName = NStr(.Item("NofuShoriJiko"))
                    Report.Text("NofushoZeimushoName(0" & (Index + 1).ToString() & ")", NofushoZeimushoName)

                    HojinNumber = NStr(.Item("HojinNumber"))

                    ' When NofuKanriNumberKbn is true, NofuKanriNumber is printed in the
                    ' HojinNumber field in place of the row's HojinNumber.
                    If NBool(.Item("NofuKanriNumberKbn")) = False Then
                        Report.Text("HojinNumber(0" & (Index + 1).ToString() & ")", HojinNumber)
                    Else
                        Report.Text("HojinNumber(0" & (Index + 1).ToString() & ")", NStr(.Item("NofuKanriNumber")))
                    End If

                    ' Detail amounts are written only when positive, so a zero or negative amount
                    ' leaves its field blank. Each amount is passed through RSetFormat with
                    ' pattern "##########" and width 11.
                    If 0 < NDec(.Item("NofudofuHojinzei")) Then
                        NofudofuHojinzei = RSetFormat(NDec(.Item("NofudofuHojinzei")), "##########", 11)
                        Report.Text("NofudofuHojinzei(0" & (Index + 1).ToString() & ")", NofudofuHojinzei)
                    End If

                    If 0 < NDec(.Item("NofudofuKintowari")) Then
                        NofudofuKintouwari = RSetFormat(NDec(.Item("NofudofuKintowari")), "##########", 11)
                        Report.Text("NofudofuKintouwari(0" & (Index + 1).ToString() & ")", NofudofuKintouwari)
                    End If

                    If 0 < NDec(.Item("NofudofuEntaikin")) Then
                        NofudofuEntaikin = RSetFormat(NDec(.Item("NofudofuEntaikin")), "##########", 11)
                        Report.Text("NofudofuEntaikin(0" & (Index + 1).ToString() & ")", NofudofuEntaikin)
                    End If

                    ' Unlike the detail amounts, totals test 0 <= and use the pattern
                    ' "#########0", so a zero total still reaches its field. Only a negative total
                    ' is left blank.
                    If 0 <= NDec(.Item("NofudofuTotal")) Then
                        NofudofuTotal = RSetFormat(NDec(.Item("NofudofuTotal")), "#########0", 11)
                        Report.Text("NofudofuTotal(0" & (Index + 1).ToString() & ")", NofudofuTotal)
                    End If

                    ' The business-tax components follow the same positive-only rule as the detail
                    ' amounts above.
                    If 0 < NDec(.Item("NofuJigyoShotokuwari")) Then
                        NofuJigyoShotokuwari = RSetFormat(NDec(.Item("NofuJigyoShotokuwari")), "##########", 11)
                        Report.Text("NofuJigyoShotokuwari(0" & (Index + 1).ToString() & ")", NofuJigyoShotokuwari)
                    End If

                    If 0 < NDec(.Item("NofuJigyoFukakatiwari")) Then
                        NofuJigyoFukakatiwari = RSetFormat(NDec(.Item("NofuJigyoFukakatiwari")), "##########", 11)
                        Report.Text("NofuJigyoFukakatiwari(0" & (Index + 1).ToString() & ")", NofuJigyoFukakatiwari)
                    End If

                    If 0 < NDec(.Item("NofuJigyoShihonwari")) Then
                        NofuJigyoShihonwari = RSetFormat(NDec(.Item("NofuJigyoShihonwari")), "##########", 11)
                        Report.Text("NofuJigyoShihonwari(0" & (Index + 1).ToString() & ")", NofuJigyoShihonwari)
                    End If

                    If 0 < NDec(.Item("NofuJigyoShunyuwari")) Then
                        NofuJigyoShunyuwari = RSetFormat(NDec(.Item("NofuJigyoShunyuwari")), "##########", 11)
                        Report.Text("NofuJigyoShunyuwari(0" & (Index + 1).ToString() & ")", NofuJigyoShunyuwari)
                    End If


                    If 0 < NDec(.Item("NofuJigyoChihohojintokubetsu")) Then
                        NofuJigyoChihoHojintokubetu = RSetFormat(NDec(.Item("NofuJigyoChihohojintokubetsu")), "##########", 11)
                        Report.Text("NofuJigyoChihohojintokubetu(0" & (Index + 1).ToString() & ")", NofuJigyoChihoHojintokubetu)
                    End If


                    ' This total, like NofudofuTotal and NofuJigyoTotal, is written even when it
                    ' is zero.
                    If 0 <= NDec(.Item("NofuJigyoChihohojintokubetsuTotal")) Then
                        NofuJigyoChihoHojintokubetuTotal = RSetFormat(NDec(.Item("NofuJigyoChihohojintokubetsuTotal")), "#########0", 11)
                        Report.Text("NofuJigyoChihohojintokubetuTotal(0" & (Index + 1).ToString() & ")", NofuJigyoChihoHojintokubetuTotal)
                    End If

                    If 0 < NDec(.Item("NofuJigyoEntaikin")) Then
                        NofuJigyoEntaikin = RSetFormat(NDec(.Item("NofuJigyoEntaikin")), "##########", 11)
                        Report.Text("NofuJigyoEntaikin(0" & (Index + 1).ToString() & ")", NofuJigyoEntaikin)
                    End If


                    If 0 < NDec(.Item("NofuJigyoKashoshinkokuKasan")) Then
                        NofuJigyoKashoShinkokuKasan = RSetFormat(NDec(.Item("NofuJigyoKashoshinkokuKasan")), "##########", 11)
                        Report.Text("NofuJigyoKashoshinkokuKasan(0" & (Index + 1).ToString() & ")", NofuJigyoKashoShinkokuKasan)
                    End If

                    If 0 < NDec(.Item("NofuJigyoFushinkokuKasan")) Then
                        NofuJigyoFushinkokuKasan = RSetFormat(NDec(.Item("NofuJigyoFushinkokuKasan")), "##########", 11)
                        Report.Text("NofuJigyoFushinkokuKasan(0" & (Index + 1).ToString() & ")", NofuJigyoFushinkokuKasan)
                    End If

                    If 0 < NDec(.Item("NofuJigyoJukasan")) Then
                        NofuJigyoJukasan = RSetFormat(NDec(.Item("NofuJigyoJukasan")), "##########", 11)
                        Report.Text("NofuJigyoJukasan(0" & (Index + 1).ToString() & ")", NofuJigyoJukasan)
                    End If

                    If 0 <= NDec(.Item("NofuJigyoTotal")) Then
                        NofuJigyoTotal = RSetFormat(NDec(.Item("NofuJigyoTotal")), "#########0", 11)
                        Report.Text("NofuJigyoTotal(0" & (Index + 1).ToString() & ")", NofuJigyoTotal)
                    End If

                    ' The grand total bypasses RSetFormat: it is a backslash followed by the .NET
                    ' "##########" format, so 12345 becomes "\12345". A zero or negative grand
                    ' total leaves the field empty.
                    If 0 < NDec(.Item("Total")) Then
                        NofudofuTotal = "\" & NDec(.Item("Total")).ToString("##########")
                        Report.Text("Total(0" & (Index + 1).ToString() & ")", NofudofuTotal)
                    End If

                    ' KazeiJimusho is written on every copy without any condition.
                    KazeiJimusho = NStr(.Item("KazeiJimusho"))

                    Report.Text("KazeiJimusho(0" & (Index + 1).ToString() & ")", KazeiJimusho)
                    ' Bank, branch and collection-point fields are filled only for Index 0, so
                    ' only the "(01)" copy receives them.
                    If Index = 0 Then

                        NofuBankName = NStr(.Item("NofuBankName"))
                        Report.Text("NofuBankName(0" & (Index + 1).ToString() & ")", NofuBankName)

                        NofuShitenName = NStr(.Item("NofuShitenName"))
                        Report.Text("NofuShitenName(0" & (Index + 1).ToString() & ")", NofuShitenName)

                        NofuTorimatomeZipCode = NStr(.Item("NofuTorimatomeZipCode"))
                        Report.Text("NofuTorimatomeZipCode(0" & (Index + 1).ToString() & ")", NofuTorimatomeZipCode)

                        NofuTorimatome = NStr(.Item("NofuTorimatome"))
                        Report.Text("NofuTorimatome(0" & (Index + 1).ToString() & ")", NofuTorimatome)

                    End If

                End With
            End If

            ' The address text is picked here, and where it is written depends on the layout
            ' chosen by business-year start below.
            Dim Address As String = "Address(0" & (Index + 1).ToString() & ")"
            AddressOuteput = ""
            With data.Tables("M_HtsChihoBasicInfo").Rows(0)
                ' NofuAddressKbn picks the address source. "0" joins Address1 and Address2 of the
                ' first M_CmmKomonsakiInfo row with CRLF, or gives nothing if that table is empty.
                ' "1" and "3" take HontenAddress, "2" takes ShitenAddress, and any other value
                ' leaves the text empty.
                If NStr(.Item("NofuAddressKbn")) = "0" Then
                    If data.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                        AddressOuteput = NStr(data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address1"))
                        AddressOuteput &= vbCrLf & NStr(data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address2"))
                    End If
                ElseIf NStr(.Item("NofuAddressKbn")) = "1" Then
                    AddressOuteput = NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddress"))
                ElseIf NStr(.Item("NofuAddressKbn")) = "2" Then
                    AddressOuteput = NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddress"))
                ElseIf NStr(.Item("NofuAddressKbn")) = "3" Then
                    AddressOuteput = NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddress"))
                End If
            End With

            ' Business years starting on or before 2025/03/31 use the older field names
            ' ShitenAddress and HontenAddresss. Later starts use Shiten, Honten and Shozaichi.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                '20240329項目追加した旧様式においてだけは選択項目は出し分けしない
                With data.Tables("M_HtsChihoBasicInfo").Rows(0)
                    ' The older layout writes both addresses plus the "（本社）" label only for choice
                    ' "3" with differing link values. Every other case writes the text picked
                    ' above into the single Address field.
                    If NStr(.Item("NofuAddressKbn")) = "3" AndAlso _
                        NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddressJigyosyoRendo")) <> NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then

                        Report.Text("ShitenAddress(0" & (Index + 1).ToString() & ")", NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddress")))
                        Report.Text("HonshyaHyoji(0" & (Index + 1).ToString() & ")", "（本社）")
                        Report.Text("HontenAddresss(0" & (Index + 1).ToString() & ")", NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddress")))

                    Else
                        Report.Text(Address, AddressOuteput)

                    End If
                End With
            Else
                '20240329項目追加された新様式における対応
                With data.Tables("M_HtsChihoBasicInfo").Rows(0)
                    ' In the newer layout, choice "0" always writes the client address to Address,
                    ' whatever the link values. Choice "3" with differing link values writes both
                    ' addresses and the label.
                    If NStr(.Item("NofuAddressKbn")) = "0" Then

                        Report.Text(Address, AddressOuteput)

                    ElseIf NStr(.Item("NofuAddressKbn")) = "3" AndAlso _
                        NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddressJigyosyoRendo")) <> NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then

                        Report.Text("Shiten(0" & (Index + 1).ToString() & ")", NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddress")))
                        Report.Text("HonshyaHyoji(0" & (Index + 1).ToString() & ")", "（本社）")
                        Report.Text("Honten(0" & (Index + 1).ToString() & ")", NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddress")))

                    ElseIf NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("HontenAddressJigyosyoRendo")) <> NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddressJigyosyoRendo")) Then

                        ' Any other choice with differing link values writes the picked text to
                        ' Shozaichi.
                        Report.Text("Shozaichi(0" & (Index + 1).ToString() & ")", AddressOuteput)

                    Else

                        ' When the link values match, Shozaichi receives ShitenAddress whatever
                        ' the address choice.
                        Report.Text("Shozaichi(0" & (Index + 1).ToString() & ")", NStr(data.Tables(nofuHts).Rows(CurrentPage).Item("ShitenAddress")))

                    End If
                End With

            End If


            ' The fiscal year, filing kind and due date come from the first M_HtsBasicInfo row,
            ' and are skipped entirely when that table is empty.
            If data.Tables("M_HtsBasicInfo").Rows.Count > 0 Then
                NofushoNendoEra = ""
                With data.Tables("M_HtsBasicInfo").Rows(0)
                    Dim tempNofuNendo As String = "NofushoNendo(0" & (Index + 1).ToString() & ")"

                    ' When NofuNendoKbn is false, the year comes from converting ToJigyoNendo of
                    ' the first client row. Otherwise it comes from the stored era number and
                    ' year. In both cases the year goes through RSetFormat with "00" and width 2.
                    If (NBool(.Item("NofuNendoKbn")) = False) Then 'Datetime
                        Dim nofuDate = dt.ToJapaneseEra(CDate(data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ToJigyoNendo")))

                        If Not IsNothing(nofuDate) Then
                            NofushoNendoEra = nofuDate.Era
                            NofushoNendo = Strings.RSetFormat(nofuDate.Year, "00", 2)
                        End If
                    Else
                        NofushoNendoEra = HtsReportCommon.ConvertEraNumbertToEra(NInt(.Item("NofuNendoEra")))
                        NofushoNendo = Strings.RSetFormat(NDec(.Item("NofuNendo")), "00", 2)
                    End If


                    ' String.Format with D2 yields the same "(01)" to "(03)" suffix that the
                    ' string concatenation produces elsewhere.
                    Report.Text(String.Format("NofushoNendoEra({0:D2})", (Index + 1)), NofushoNendoEra)

                    ' The first year of an era is shown as "元". A year of 1 formats as "01", NInt
                    ' turns that back into 1, and "元" is written instead.
                    If NInt(NofushoNendo) = 1 Then
                        NofushoNendo = "元"
                    End If
                    Report.Text(tempNofuNendo, NofushoNendo)

                    Dim tempNofuShinkoku0 = "NofushoShinkokuKbn0(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkoku1 = "NofushoShinkokuKbn1(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkoku2 = "NofushoShinkokuKbn2(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkoku3 = "NofushoShinkokuKbn3(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkoku4 = "NofushoShinkokuKbn4(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkoku5 = "NofushoShinkokuKbn5(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkoku6 = "NofushoShinkokuKbn6(0" & (Index + 1).ToString() & ")"
                    Dim tempNofuShinkokuName As String = "NofuShinkokuName(0" & (Index + 1).ToString() & ")"
                    NofuShinkokuKbn = NStr(.Item("NofuShinkokuKbn"))
                    ' All seven filing-kind marks are hidden first, then the one matching
                    ' NofuShinkokuKbn "0" to "6" is shown. Any other value leaves all of them
                    ' hidden. Only kind "6" also writes the free-text NofuShinkokuName.
                    Report.Visible(tempNofuShinkoku0, False)
                    Report.Visible(tempNofuShinkoku1, False)
                    Report.Visible(tempNofuShinkoku2, False)
                    Report.Visible(tempNofuShinkoku3, False)
                    Report.Visible(tempNofuShinkoku4, False)
                    Report.Visible(tempNofuShinkoku5, False)
                    Report.Visible(tempNofuShinkoku6, False)
                    Select Case NofuShinkokuKbn
                        Case "0"
                            Report.Visible(tempNofuShinkoku0, True)
                        Case "1"
                            Report.Visible(tempNofuShinkoku1, True)
                        Case "2"
                            Report.Visible(tempNofuShinkoku2, True)
                        Case "3"
                            Report.Visible(tempNofuShinkoku3, True)
                        Case "4"
                            Report.Visible(tempNofuShinkoku4, True)
                        Case "5"
                            Report.Visible(tempNofuShinkoku5, True)
                        Case "6"
                            Report.Visible(tempNofuShinkoku6, True)
                            Report.Text(tempNofuShinkokuName, NStr(.Item("NofuShinkokuName")))
                    End Select

                    ' The due date is printed only when NokigenNyuryokushinai is false.
                    If NBool(.Item("NokigenNyuryokushinai")) = False Then

                        Dim tempNofuNokigen = "Nokigen(0" & (Index + 1).ToString() & ")"
                        ' The due-date column follows the filing kind. "0" and "1" use
                        ' NokigenChukanYotei, "2" uses NokigenKakutei, "3" to "5" use
                        ' NokigenShuseiKoseiKettei, and "6" uses NokigenOther.
                        Select Case NStr(.Item("NofuShinkokuKbn"))
                            Case "0", "1"
                                Nengap = .Item("NokigenChukanYotei")
                            Case "2"
                                Nengap = .Item("NokigenKakutei")
                            Case "3", "4", "5"
                                Nengap = .Item("NokigenShuseiKoseiKettei")
                            Case "6"
                                Nengap = .Item("NokigenOther")
                        End Select

                        ' A DBNull due date leaves the Nokigen field blank.
                        If IsDBNull(Nengap) Then
                        Else
                            ' The date is built from the first character of the era name, a
                            ' two-digit era year (or "元" for year 1), then month and day, joined
                            ' by dots. For example, era year 7, month 5, day 31 gives the era
                            ' initial plus "07.05.31". Year 1, month 5, day 1 gives the era
                            ' initial plus "元.05.01".
                            Dim nofukigen = dt.ToJapaneseEra(CDate(Nengap))

                            If Not IsNothing(nofukigen) Then
                                NengapGengo = nofukigen.Era.Substring(0, 1)
                            End If

                            If nofukigen.Year = 1 Then
                                NengapGengo = NengapGengo & "元."
                            Else
                                NengapGengo = NengapGengo & nofukigen.Year.ToString("00") & "."
                            End If

                            NengapGengo = NengapGengo & nofukigen.Month.ToString("00") & "."
                            NengapGengo = NengapGengo & nofukigen.Day.ToString("00")

                            Report.Text(tempNofuNokigen, NengapGengo)

                        End If

                    End If

                End With
            End If

            ' The business-year start comes from UserContext.Komonsaki and is formatted the same
            ' way as the due date. It is written on every copy whenever it is present.
            Dim tempFromJigyoNendo = "FromJigyoNendo(0" & (Index + 1).ToString() & ")"
            If IsDBNull(UserContext.Komonsaki.FromJigyoNendo) = False AndAlso IsNothing(UserContext.Komonsaki.FromJigyoNendo) = False Then

                Dim tFromNendo = dt.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)

                If IsNothing(tFromNendo) = False Then
                    JigyoNendoEra = tFromNendo.Era.Substring(0, 1)
                End If

                If tFromNendo.Year = 1 Then
                    JigyoNendoEra = JigyoNendoEra & "元."
                Else
                    JigyoNendoEra = JigyoNendoEra & tFromNendo.Year.ToString("00") & "."
                End If

                JigyoNendoEra = JigyoNendoEra & tFromNendo.Month.ToString("00") & "."
                JigyoNendoEra = JigyoNendoEra & tFromNendo.Day.ToString("00")
                Report.Text(tempFromJigyoNendo, JigyoNendoEra)
            End If

            ' The business-year end is handled exactly like the start, including "元" for the first
            ' era year.
            Dim tempToJigyoNendo = "ToJigyoNendo(0" & (Index + 1).ToString() & ")"
            If IsDBNull(UserContext.Komonsaki.ToJigyoNendo) = False AndAlso IsNothing(UserContext.Komonsaki.ToJigyoNendo) = False Then

                Dim tToNendo = dt.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)

                If IsNothing(tToNendo) = False Then
                    JigyoNendo = tToNendo.Era.Substring(0, 1)
                End If

                If tToNendo.Year = 1 Then
                    JigyoNendo = JigyoNendo & "元."
                Else
                    JigyoNendo = JigyoNendo & tToNendo.Year.ToString("00") & "."
                End If

                JigyoNendo = JigyoNendo & tToNendo.Month.ToString("00") & "."
                JigyoNendo = JigyoNendo & tToNendo.Day.ToString("00")
                Report.Text(tempToJigyoNendo, JigyoNendo)
            End If

        Next Index

    End Sub

    ''' <summary>
    ''' Returns "M_HtsC06" unless M_HtsBasicInfo has a first row whose JigyoYoshikiKbn is not "0",
    ''' in which case it returns "M_HtsC06Sono2". OutputEdit counts its pages from the named table,
    ''' and EditDataSet reads its rows from the same one.
    ''' </summary>
    Private Function getHts06xName(data As DataSet) As String
        getHts06xName = "M_HtsC06"

        If IsDBNull(data.Tables("M_HtsBasicInfo")) = False AndAlso _
            data.Tables("M_HtsBasicInfo").Rows.Count > 0 AndAlso _
            NStr(data.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoYoshikiKbn")) <> "0" Then
            getHts06xName = "M_HtsC06Sono2"
        End If
        Return getHts06xName
    End Function
End Class
End Namespace

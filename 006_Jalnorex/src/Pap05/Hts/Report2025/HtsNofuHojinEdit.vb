' Fills in and prints a three-copy payment slip form named "CorHtsNofusho" from the first row of
' three DataSet tables. OutputEdit opens the form, picks its layers from the shared color setting,
' calls EditDataSet to write the fields, calls PositionSetting, and closes the form even when a
' step fails. EditDataSet writes each value to three fields suffixed (01), (02) and (03). For each
' of those fields it chooses between a per-slip value on the M_HtsB010Common row and a default
' from M_CmmKomonsakiInfo, using a flag column on the same row. Check boxes are drawn by first
' hiding every option mark and then showing the one that matches a code column.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Hts.Report2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports System.Windows.Forms

Namespace Pap05.Hts.Report2025
  ''' <summary>
  ''' Keeps no state of its own, so each OutputEdit call works only from the passed engine and
  ''' OutputInfoItem.
  ''' </summary>
  <ClassVersion("1.4.0")> Public Class HtsNofuHojinEdit
    Inherits HtsEditBase

#Region "Methods - Public"

#Region "OutputEdit メソッド（帳票出力）"

        ''' <summary>
        ''' 帳票出力
        ''' </summary>
        ''' <param name="Report">対象のレポートオブジェクト</param>
        ''' <param name="info">印刷処理に必要な情報（レポート定義名とそのレポートに表示するデータが格納されている)</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' FormOpen must run before LayerSet, EditDataSet and PositionSetting, because those
            ' all act on the form it opens. The Finally block ensures FormClose runs on both the
            ' success path and the failure path.
            Try
                Dim ds As DataSet = info.Data   '印刷データを格納しているパラメータを取得
                Report.FormOpen("CorHtsNofusho", False)
                ' Layer A is always on. When ReportCommonInfo.Instance.Color is False, layer B is
                ' added. When it is True, layer C is added instead.
                If Not ReportCommonInfo.Instance.Color Then
                    Report.LayerSet("A,B")
                Else
                    Report.LayerSet("A,C")
                End If

                ' Fields are filled first and PositionSetting runs afterwards, so PositionSetting
                ' works on the completed form.
                EditDataSet(Report, info)       '帳票にデータをセット

                PositionSetting(Report, info)   '印刷

            Catch ex As Exception
                Throw ex
            Finally
                ' If FormClose itself throws, that exception leaves the Finally block and replaces
                ' any exception already coming from the main Try block.
                Try
                    Report.FormClose()       'リソースを開放
                Catch ex As Exception
                    Throw ex
                End Try
            End Try
        End Sub

#End Region

        ''' <summary>納付書（企業）の項目に印刷データをセットする</summary>
        ''' <param name="Report">対象のレポートオブジェクト</param>
        ''' <param name="info">印刷処理に必要な情報（レポート定義名とそのレポートに表示するデータが格納されている)</param>
        ''' <remarks></remarks>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim ds As DataSet = info.Data
            Dim data As HtsReportDataHolder
            If Not IsNothing(info.Customize) Then
                data = CType(info.Customize, HtsReportDataHolder)
            End If
            ' Every block below reads Rows(0) of all three tables, so the method returns early and
            ' leaves the form blank whenever any of these checks on them succeeds.
            If IsDBNull(ds.Tables("M_HtsB010Common")) _
            Or IsDBNull(ds.Tables("M_HtsBasicInfo")) _
            Or IsDBNull(ds.Tables("M_CmmKomonsakiInfo")) Then
                Exit Sub
            End If
            ' Only the first row of each table is used. If any table has no rows, the method exits
            ' without writing or hiding any field.
            If ds.Tables("M_HtsB010Common").Rows.Count < 1 _
            Or ds.Tables("M_HtsBasicInfo").Rows.Count < 1 _
            Or ds.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 Then
                Exit Sub
            End If
            ' One DateUtil instance is shared by the three era conversions below: the From date,
            ' the To date and the fiscal-year end.
            Dim DateUtil As New DateUtil
            Dim zeikin4Kibun As Decimal
            Dim shotokuZeiGensenKasankin As Decimal
            Dim strartWareki As JapaneseEra
            Dim endWareki As JapaneseEra
            Dim nendoEra As String
            Dim nendo As Integer

            Dim shinkokuKbn As String
            Dim kasanzeiGaitoKbn As String
            Dim NofushoKasanzeiZeigaku As Decimal
            Dim nofushoHishigaku As Decimal
            Dim NofushoEntaigaku As Decimal
            Dim NofushoKari As Decimal

            '-------------------------------------
            ' 納付書（企業用）
            '-------------------------------------

            With ds.Tables("M_HtsB010Common").Rows(0)

                ' Each slip value is written to three field names ending in (01), (02) and (03),
                ' so all three copies on the form show the same data. Any field name added here
                ' must match the form definition exactly, suffix included.
                Report.Text("NofushoNofushoNumber", NStr(.Item("NofushoNofushoNumber")))
                Dim ZeimokuNumber As String = NStr(.Item("NofushoZeimokuNumber"))
                Report.Text("NofushoZeimokuNumber(01)", ZeimokuNumber)
                Report.Text("NofushoZeimokuNumber(02)", ZeimokuNumber)
                Report.Text("NofushoZeimokuNumber(03)", ZeimokuNumber)
                Dim zeimushoName As String
                ' When NofushoZeimushoNameKbn is False, the tax office name comes from
                ' TeishutsusakiZeimushoName in M_CmmKomonsakiInfo. When it is True, the slip's own
                ' NofushoZeimushoName is used. The seiri number, name and furigana below follow
                ' the same False-means-default rule.
                If NBool(.Item("NofushoZeimushoNameKbn")) = False Then
                    zeimushoName = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("TeishutsusakiZeimushoName"))
                Else
                    zeimushoName = NStr(.Item("NofushoZeimushoName"))
                End If
                Report.Text("NofushoZeimushoName(01)", zeimushoName)
                Report.Text("NofushoZeimushoName(02)", zeimushoName)
                Report.Text("NofushoZeimushoName(03)", zeimushoName)

                Dim zeimushoNumberLogic As New FwkCmmZeimushoLogicGW
                Dim zeimushoNumber As String
                ' The tax office name chosen above is passed to GetZeimushoNumber together with
                ' the slip's stored number and its NofushoZeimushoNumberKbn flag. Changing how
                ' zeimushoName is chosen can therefore change the number printed.
                zeimushoNumber = zeimushoNumberLogic.GetZeimushoNumber(UserContext _
                                                                       , zeimushoName _
                                                                       , NStr(.Item("NofushoZeimushoNumber")) _
                                                                       , NBool(.Item("NofushoZeimushoNumberKbn")) _
                                                                       , False)
                Report.Text("NofushoZeimushoNumber(01)", zeimushoNumber)
                Report.Text("NofushoZeimushoNumber(02)", zeimushoNumber)
                Report.Text("NofushoZeimushoNumber(03)", zeimushoNumber)
                Dim seiriNum As String
                ' When NofushoSeiriNumberKbn is False, SeiriCode from M_CmmKomonsakiInfo is used.
                ' Otherwise the slip's own NofushoSeiriNumber is used.
                If NBool(.Item("NofushoSeiriNumberKbn")) = False Then
                    seiriNum = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("SeiriCode"))
                Else
                    seiriNum = NStr(.Item("NofushoSeiriNumber"))
                End If

                Report.Text("NofushoSeiriNumber(01)", seiriNum)
                Report.Text("NofushoSeiriNumber(02)", seiriNum)
                Report.Text("NofushoSeiriNumber(03)", seiriNum)
                Dim ZeimokuName As String = NStr(.Item("NofushoZeimokuName"))
                Report.Text("NofushoZeimokuName(01)", ZeimokuName)
                Report.Text("NofushoZeimokuName(02)", ZeimokuName)
                Report.Text("NofushoZeimokuName(03)", ZeimokuName)

                '納付書情報の本税金額を項目にセットする
                zeikin4Kibun = NDec(.Item("NofushoHonzeiKingaku"))
                ' A negative amount leaves all three fields blank. The "############" format has
                ' no zero placeholder, so 0 also prints as an empty string even though it passes
                ' this check. A value of 120000 prints as "120000", with no group separators.
                If zeikin4Kibun >= 0 Then
                    Report.Text("Zeikin3kibun(01)", zeikin4Kibun.ToString("############"))
                    Report.Text("Zeikin3kibun(02)", zeikin4Kibun.ToString("############"))
                    Report.Text("Zeikin3kibun(03)", zeikin4Kibun.ToString("############"))
                End If

                '納付書情報の附加税金額を項目にセットする
                shotokuZeiGensenKasankin = NDec(.Item("NofushoJukazeiKingaku"))
                ' Same rule as the main tax amount. Negative values are skipped, and 0 renders as
                ' empty text because the format contains only "#" placeholders.
                If shotokuZeiGensenKasankin >= 0 Then
                    Report.Text("NofushoJukazeiKingaku(01)", shotokuZeiGensenKasankin.ToString("############"))
                    Report.Text("NofushoJukazeiKingaku(02)", shotokuZeiGensenKasankin.ToString("############"))
                    Report.Text("NofushoJukazeiKingaku(03)", shotokuZeiGensenKasankin.ToString("############"))
                End If

                '非表示
                Report.Visible("NofushoKasanzeiGaitoKbn0(01)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn0(02)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn0(03)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn1(01)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn1(02)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn1(03)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn2(01)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn2(02)", False)
                Report.Visible("NofushoKasanzeiGaitoKbn2(03)", False)

                kasanzeiGaitoKbn = NStr(.Item("NofushoKasanzeiGaitoKbn"))
                ' The code maps with an offset: "1" shows the Kbn0 marks, "2" shows Kbn1 and "3"
                ' shows Kbn2. Any other value, including an empty string, leaves every mark
                ' hidden.
                Select Case kasanzeiGaitoKbn
                    Case "1"
                        Report.Visible("NofushoKasanzeiGaitoKbn0(01)", True)
                        Report.Visible("NofushoKasanzeiGaitoKbn0(02)", True)
                        Report.Visible("NofushoKasanzeiGaitoKbn0(03)", True)
                    Case "2"
                        Report.Visible("NofushoKasanzeiGaitoKbn1(01)", True)
                        Report.Visible("NofushoKasanzeiGaitoKbn1(02)", True)
                        Report.Visible("NofushoKasanzeiGaitoKbn1(03)", True)
                    Case "3"
                        Report.Visible("NofushoKasanzeiGaitoKbn2(01)", True)
                        Report.Visible("NofushoKasanzeiGaitoKbn2(02)", True)
                        Report.Visible("NofushoKasanzeiGaitoKbn2(03)", True)
                End Select

                '納付書情報の加算税金額の項目にセットする
                NofushoKasanzeiZeigaku = NDec(.Item("NofushoKasanzeiZeigaku"))
                ' The same negative-skip rule and the same blank-for-zero formatting apply here.
                If NofushoKasanzeiZeigaku >= 0 Then
                    Report.Text("NofushoKasanzeiZeigaku(01)", NofushoKasanzeiZeigaku.ToString("############"))     '加算税額
                    Report.Text("NofushoKasanzeiZeigaku(02)", NofushoKasanzeiZeigaku.ToString("############"))     '加算税額
                    Report.Text("NofushoKasanzeiZeigaku(03)", NofushoKasanzeiZeigaku.ToString("############"))     '加算税額
                End If

                '納付書情報の利子税金額の項目にセットする
                nofushoHishigaku = NDec(.Item("NofushoRishigaku"))
                If nofushoHishigaku >= 0 Then
                    ' This format has eleven "#" placeholders instead of twelve. Custom numeric
                    ' formats never drop integer digits, so a larger amount still prints in full,
                    ' for example 123456789012 prints all twelve digits.
                    Report.Text("NofushoRishigaku(01)", nofushoHishigaku.ToString("###########"))     '利子額
                    Report.Text("NofushoRishigaku(02)", nofushoHishigaku.ToString("###########"))     '利子額
                    Report.Text("NofushoRishigaku(03)", nofushoHishigaku.ToString("###########"))     '利子額
                End If

                '納付書情報の延滞金金額の項目にセットする
                NofushoEntaigaku = NDec(.Item("NofushoEntaigaku"))
                If NofushoEntaigaku >= 0 Then
                    Report.Text("NofushoEntaigaku(01)", NofushoEntaigaku.ToString("###########"))     '延滞金額
                    Report.Text("NofushoEntaigaku(02)", NofushoEntaigaku.ToString("###########"))     '延滞金額
                    Report.Text("NofushoEntaigaku(03)", NofushoEntaigaku.ToString("###########"))     '延滞金額
                End If

                '納付書情報の合計金額の項目にセットする
                NofushoKari = NDec(.Item("NofushoGokeigaku"))
                ' The check here is strictly greater than zero, so a zero or negative total leaves
                ' the fields untouched. A backslash character is placed before the digits, for
                ' example 15000 prints as "\15000".
                If NofushoKari > 0 Then
                    Report.Text("NofushoGokeigaku(01)", "\" + NofushoKari.ToString("############"))     '合計額
                    Report.Text("NofushoGokeigaku(02)", "\" + NofushoKari.ToString("############"))     '合計額
                    Report.Text("NofushoGokeigaku(03)", "\" + NofushoKari.ToString("############"))     '合計額
                End If

                ' A DBNull From date leaves these fields blank. If ToJapaneseEra returns Nothing,
                ' they are also left blank. Year, month and day are formatted with "00" and then
                ' fitted to two characters by RSet, for example month 4 prints as "04". The era
                ' and year field names here have no "Hojin" suffix, but the month and day names
                ' do.
                If Not IsDBNull(.Item("NofushoFromNoki")) Then
                    strartWareki = DateUtil.ToJapaneseEra(CDate(.Item("NofushoFromNoki")))
                    If Not IsNothing(strartWareki) Then
                        Report.Text("NofushoFromNokiGG(01)", strartWareki.Era)
                        Report.Text("NofushoFromNokiGG(02)", strartWareki.Era)
                        Report.Text("NofushoFromNokiGG(03)", strartWareki.Era)
                        Report.Text("NofushoFromNokiYY(01)", RSet(strartWareki.Year.ToString("00"), 2))
                        Report.Text("NofushoFromNokiYY(02)", RSet(strartWareki.Year.ToString("00"), 2))
                        Report.Text("NofushoFromNokiYY(03)", RSet(strartWareki.Year.ToString("00"), 2))
                        Report.Text("NofushoFromNokiMM(01)Hojin", RSet(strartWareki.Month.ToString("00"), 2))
                        Report.Text("NofushoFromNokiMM(02)Hojin", RSet(strartWareki.Month.ToString("00"), 2))
                        Report.Text("NofushoFromNokiMM(03)Hojin", RSet(strartWareki.Month.ToString("00"), 2))
                        Report.Text("NofushoFromNokiDD(01)Hojin", RSet(strartWareki.Day.ToString("00"), 2))
                        Report.Text("NofushoFromNokiDD(02)Hojin", RSet(strartWareki.Day.ToString("00"), 2))
                        Report.Text("NofushoFromNokiDD(03)Hojin", RSet(strartWareki.Day.ToString("00"), 2))
                    End If
                End If

                ' Same conversion and formatting as the From date. Here every field name carries
                ' the "Hojin" suffix.
                If Not IsDBNull(.Item("NofushoToNoki")) Then
                    endWareki = DateUtil.ToJapaneseEra(CDate(.Item("NofushoToNoki")))
                    If Not IsNothing(endWareki) Then
                        Report.Text("NofushoToNokiGG(01)Hojin", endWareki.Era)
                        Report.Text("NofushoToNokiGG(02)Hojin", endWareki.Era)
                        Report.Text("NofushoToNokiGG(03)Hojin", endWareki.Era)
                        Report.Text("NofushoToNokiYY(01)Hojin", RSet(endWareki.Year.ToString("00"), 2))
                        Report.Text("NofushoToNokiYY(02)Hojin", RSet(endWareki.Year.ToString("00"), 2))
                        Report.Text("NofushoToNokiYY(03)Hojin", RSet(endWareki.Year.ToString("00"), 2))
                        Report.Text("NofushoToNokiMM(01)Hojin", RSet(endWareki.Month.ToString("00"), 2))
                        Report.Text("NofushoToNokiMM(02)Hojin", RSet(endWareki.Month.ToString("00"), 2))
                        Report.Text("NofushoToNokiMM(03)Hojin", RSet(endWareki.Month.ToString("00"), 2))
                        Report.Text("NofushoToNokiDD(01)Hojin", RSet(endWareki.Day.ToString("00"), 2))
                        Report.Text("NofushoToNokiDD(02)Hojin", RSet(endWareki.Day.ToString("00"), 2))
                        Report.Text("NofushoToNokiDD(03)Hojin", RSet(endWareki.Day.ToString("00"), 2))

                    End If
                End If

                Dim address1 As String
                Dim address2 As String
                ' Unlike the NBool flags above, this flag is read with CBool and True selects the
                ' slip's own address. False falls back to Address1 and Address2 of
                ' M_CmmKomonsakiInfo. A DBNull flag makes CBool raise InvalidCastException instead
                ' of choosing a default.
                If CBool(.Item("NofushoAddressKbn")) Then
                    address1 = NStr(.Item("NofushoAddress1"))
                    address2 = NStr(.Item("NofushoAddress2"))
                Else
                    address1 = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address1"))
                    address2 = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Address2"))
                End If

                Report.Text("NofushoAddress-1(01)", address1)
                Report.Text("NofushoAddress-1(02)", address1)
                Report.Text("NofushoAddress-1(03)", address1)
                Report.Text("NofushoAddress-2(01)", address2)
                Report.Text("NofushoAddress-2(02)", address2)
                Report.Text("NofushoAddress-2(03)", address2)

                Dim name As String
                ' When NofushoNameKbn is False, KomonsakiName is used. Otherwise the slip's own
                ' NofushoName is used.
                If NBool(.Item("NofushoNameKbn")) = False Then
                    name = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiName"))
                Else
                    name = NStr(.Item("NofushoName"))
                End If

                Report.Text("NofushoName(01)", name)
                Report.Text("NofushoName(02)", name)
                Report.Text("NofushoName(03)", name)

                Dim furigana As String
                ' When NofushoFuriganaKbn is False, KomonsakiNameFurigana is used. Otherwise the
                ' slip's own NofushoFurigana is used.
                If NBool(.Item("NofushoFuriganaKbn")) = False Then
                    furigana = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiNameFurigana"))
                Else
                    furigana = NStr(.Item("NofushoFurigana"))
                End If

                Report.Text("NofushoFurigana(01)", furigana)
                Report.Text("NofushoFurigana(02)", furigana)
                Report.Text("NofushoFurigana(03)", furigana)

            End With

            '-------------------------------------
            ' 納付書計上表示部（企業用）
            '-------------------------------------
            With ds.Tables("M_HtsBasicInfo").Rows(0)
                ' The era starts empty and nendo starts at the Integer default of 0. If the era
                ' conversion below returns Nothing, the era fields print empty and the year is
                ' formatted from 0.
                nendoEra = String.Empty
                ' When NofuNendoKbn is False, the era and year come from converting ToJigyoNendo
                ' of M_CmmKomonsakiInfo. CDate raises an exception if that column holds DBNull.
                ' When the flag is True, the era is looked up from the NofuNendoEra number and the
                ' year is read directly from NofuNendo.
                If NBool(.Item("NofuNendoKbn")) = False Then
                    Dim nofuNendoEnd As JapaneseEra = DateUtil.ToJapaneseEra(CDate(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ToJigyoNendo")))

                    '年度(和暦)
                    If Not IsNothing(nofuNendoEnd) Then
                        nendoEra = nofuNendoEnd.Era
                        nendo = NInt(nofuNendoEnd.Year)
                    End If
                Else
                    '年度(和暦)
                    nendoEra = HtsReportCommon.ConvertEraNumbertToEra(NInt(.Item("NofuNendoEra")))
                    '年度
                    nendo = NInt(.Item("NofuNendo"))

                End If

                Report.Text("NofushoNendoEra(01)", nendoEra)
                Report.Text("NofushoNendoEra(02)", nendoEra)
                Report.Text("NofushoNendoEra(03)", nendoEra)
                ' The same value, formatted by HtsReportCommon.NRSetFormat with "00" and width 2,
                ' is written to all three copies.
                Report.Text("NofushoNendo(01)", HtsReportCommon.NRSetFormat(nendo, "00", 2, False))
                Report.Text("NofushoNendo(02)", HtsReportCommon.NRSetFormat(nendo, "00", 2, False))
                Report.Text("NofushoNendo(03)", HtsReportCommon.NRSetFormat(nendo, "00", 2, False))

                '申告区分非表示
                Report.Visible("NofushoShinkokuKbn0(01)", False)
                Report.Visible("NofushoShinkokuKbn0(02)", False)
                Report.Visible("NofushoShinkokuKbn0(03)", False)
                Report.Visible("NofushoShinkokuKbn1(01)", False)
                Report.Visible("NofushoShinkokuKbn1(02)", False)
                Report.Visible("NofushoShinkokuKbn1(03)", False)
                Report.Visible("NofushoShinkokuKbn2(01)", False)
                Report.Visible("NofushoShinkokuKbn2(02)", False)
                Report.Visible("NofushoShinkokuKbn2(03)", False)
                Report.Visible("NofushoShinkokuKbn3(01)", False)
                Report.Visible("NofushoShinkokuKbn3(02)", False)
                Report.Visible("NofushoShinkokuKbn3(03)", False)
                Report.Visible("NofushoShinkokuKbn4(01)", False)
                Report.Visible("NofushoShinkokuKbn4(02)", False)
                Report.Visible("NofushoShinkokuKbn4(03)", False)
                Report.Visible("NofushoShinkokuKbn5(01)", False)
                Report.Visible("NofushoShinkokuKbn5(02)", False)
                Report.Visible("NofushoShinkokuKbn5(03)", False)
                Report.Visible("NofushoShinkokuKbn6(01)", False)
                Report.Visible("NofushoShinkokuKbn6(02)", False)
                Report.Visible("NofushoShinkokuKbn6(03)", False)
                Report.Visible("NofushoShinkokuKbn7(01)", False)
                Report.Visible("NofushoShinkokuKbn7(02)", False)
                Report.Visible("NofushoShinkokuKbn7(03)", False)

                shinkokuKbn = NStr(.Item("NofuShinkokuKbn"))
                ' Codes "0" and "1" both show the Kbn2 marks, and "2" to "6" show Kbn3 to Kbn7
                ' respectively. For example, "4" shows NofushoShinkokuKbn5 on all three copies.
                ' Kbn0 and Kbn1 are never made visible here, and any other code leaves every mark
                ' hidden.
                Select Case shinkokuKbn
                    Case "0"
                        Report.Visible("NofushoShinkokuKbn2(01)", True)
                        Report.Visible("NofushoShinkokuKbn2(02)", True)
                        Report.Visible("NofushoShinkokuKbn2(03)", True)
                    Case "1"
                        Report.Visible("NofushoShinkokuKbn2(01)", True)
                        Report.Visible("NofushoShinkokuKbn2(02)", True)
                        Report.Visible("NofushoShinkokuKbn2(03)", True)
                    Case "2"
                        Report.Visible("NofushoShinkokuKbn3(01)", True)
                        Report.Visible("NofushoShinkokuKbn3(02)", True)
                        Report.Visible("NofushoShinkokuKbn3(03)", True)
                    Case "3"
                        Report.Visible("NofushoShinkokuKbn4(01)", True)
                        Report.Visible("NofushoShinkokuKbn4(02)", True)
                        Report.Visible("NofushoShinkokuKbn4(03)", True)
                    Case "4"
                        Report.Visible("NofushoShinkokuKbn5(01)", True)
                        Report.Visible("NofushoShinkokuKbn5(02)", True)
                        Report.Visible("NofushoShinkokuKbn5(03)", True)
                    Case "5"
                        Report.Visible("NofushoShinkokuKbn6(01)", True)
                        Report.Visible("NofushoShinkokuKbn6(02)", True)
                        Report.Visible("NofushoShinkokuKbn6(03)", True)
                    Case "6"
                        Report.Visible("NofushoShinkokuKbn7(01)", True)
                        Report.Visible("NofushoShinkokuKbn7(02)", True)
                        Report.Visible("NofushoShinkokuKbn7(03)", True)
                End Select

            End With

            '-------------------------------------
            ' 納付書情報（企業用）
            '-------------------------------------

            If ds.Tables("M_HtsB010Common").Rows.Count > 0 Then
                With ds.Tables("M_HtsB010Common").Rows(0)

                    Dim Tel As String
                    ' As with the address, CBool True selects the slip's own NofushoTel, and False
                    ' falls back to Tel1 of M_CmmKomonsakiInfo. A DBNull flag raises an exception
                    ' rather than defaulting.
                    If CBool(.Item("NofushoTelKbn")) Then
                        Tel = NStr(.Item("NofushoTel"))
                    Else
                        Tel = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Tel1"))
                    End If
                    ' The number is printed only when splitting on "-" gives exactly three parts.
                    ' For example, "03-1234-5678" fills Tel1 to Tel3 with "03", "1234" and "5678".
                    ' A number with no hyphens, one hyphen, or three or more hyphens leaves all
                    ' nine fields blank, and so does an empty string, which splits into a single
                    ' empty part.
                    Dim strTel() As String = Tel.Split("-"c)
                    If Not IsNothing(strTel) Then
                        If strTel.Length = 3 Then
                            Report.Text("Tel1(01)", strTel(0))
                            Report.Text("Tel1(02)", strTel(0))
                            Report.Text("Tel1(03)", strTel(0))
                            Report.Text("Tel2(01)", strTel(1))
                            Report.Text("Tel2(02)", strTel(1))
                            Report.Text("Tel2(03)", strTel(1))
                            Report.Text("Tel3(01)", strTel(2))
                            Report.Text("Tel3(02)", strTel(2))
                            Report.Text("Tel3(03)", strTel(2))
                        End If
                    End If

                End With
            End If

        End Sub

#End Region


    End Class
End Namespace

' Rebuilds the intermediate-report tables M_HtsC20x03 and M_HtsC20x03Meisai in the passed DataSet
' from its office list in M_HtsJigyoshoInfo. Header rows are copied into a working DataSet and
' matched to offices by JimushoID, NaibuID and municipality code through one DataView whose
' RowFilter is reset for each new code. Each match is either inserted (delkbn "I") or refreshed
' (delkbn "U"). Only marked rows survive: the original tables are cleared and refilled from them
' in sort order, header first, because the detail rows are keyed off the rebuilt header rows.
' Columns whose ...Kbn flag is True keep their stored values, while the ...JigyosyoRendo columns
' are always overwritten.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 中間帳票を再作成する
        ''' 
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>作成結果</returns>
        ''' <remarks>
        ''' 処理の概要
        '''  1. HtsC20x03を再作成する
        '''  2. HtsC20x03Meisaiを再作成する
        ''' </remarks>
        Private Function remakeM_HtsC20x03(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Work on a merged copy in a separate DataSet so the helper columns sort and delkbn
            ' are added there and not to the table in ds.
            Dim r As DataSet = New DataSet
            r.Merge(ds.Tables("M_HtsC20x03"))

            ' delkbn stays null on every copied row until an office matches it. Rows still null at
            ' the end are left out when the table is rebuilt.
            r.Tables("M_HtsC20x03").Columns.Add("sort", GetType(Integer))
            r.Tables("M_HtsC20x03").Columns.Add("delkbn", GetType(String))
            Dim dv As DataView = r.Tables("M_HtsC20x03").DefaultView

            '本店住所の生成
            Dim HontenAddress As String
            ' Only the first office row is checked. The head-office address is built from its
            ' prefecture, municipality and address when its Shurui is "0"; otherwise it stays
            ' empty for every header row.
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 AndAlso NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shurui")) = "0" Then
                HontenAddress = NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Todoufuken")).TrimEnd + NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shichoson")).TrimEnd + NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Address"))
            Else
                HontenAddress = ""
            End If


            Dim tarestsuri As String
            Dim tareKazuSuri As Integer

            ' The current municipality code and how many offices have been seen for it. The first
            ' office row is compared against this starting text, so it normally goes to the else
            ' branch and opens a group with a count of 1.
            tarestsuri = "DummyString"
            tareKazuSuri = 1

            ' Offices are grouped only while rows with the same ShichosonCode follow one another.
            ' If the same code comes back later, it opens the group again and finds the row made
            ' earlier through the update branch, which overwrites it.
            For Each r_jimusho As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows

                ' A repeat of the current code adds this office to the header row already selected
                ' by the DataView filter, which is dv.Item(0).
                If NullReplace.NStr(r_jimusho("ShichosonCode")) = tarestsuri Then

                    tareKazuSuri = tareKazuSuri + 1

                    ' Worked count for four offices with the same code: the 1st fills slot 1 in
                    ' the else branch, the 2nd puts its own name and address in slot 2, the 3rd
                    ' replaces them with "その他" and a null address, and the 4th changes only the
                    ' employee total.
                    If tareKazuSuri = 2 Then
                        If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoName2Kbn")) = False Then
                            dv.Item(0).Item("JimushoJigyoushoName2") = NullReplace.NStr(r_jimusho("JigyoshoName"))
                        End If
                        If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoAddress2Kbn")) = False Then
                            dv.Item(0).Item("JimushoJigyoushoAddress2") = NullReplace.NStr(r_jimusho("Address"))
                        End If

                        dv.Item(0).Item("JimushoJigyoushoName2JigyosyoRendo") = NullReplace.NStr(r_jimusho("JigyoshoName"))
                        dv.Item(0).Item("JimushoJigyoushoAddress2JigyosyoRendo") = NullReplace.NStr(r_jimusho("Address"))

                    ElseIf tareKazuSuri = 3 Then
                        If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoName2Kbn")) = False Then
                            dv.Item(0).Item("JimushoJigyoushoName2") = "その他"
                        End If
                        If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoAddress2Kbn")) = False Then
                            dv.Item(0).Item("JimushoJigyoushoAddress2") = DBNull.Value
                        End If

                        dv.Item(0).Item("JimushoJigyoushoName2JigyosyoRendo") = "その他"
                        dv.Item(0).Item("JimushoJigyoushoAddress2JigyosyoRendo") = DBNull.Value
                    End If


                    ' Employee counts from the second office onward are summed into
                    ' JimushoJigyoushoJugyoin2. For offices with 5, 3 and 4 employees, slot 1
                    ' holds 5 and slot 2 ends at 3 + 4 = 7, counting from the null that a new or
                    ' refreshed row starts with.
                    dv.Item(0).Item("JimushoJigyoushoJugyoin2") = NullReplace.NDec(dv.Item(0).Item("JimushoJigyoushoJugyoin2")) + NullReplace.NDec(r_jimusho("Jugyoshasu"))


                Else
                    ' Codes starting with "131" are skipped entirely. The current code and count
                    ' stay as they were, so in the sequence A, 131…, A the third row still counts
                    ' as the second office of A.
                    If Left(NullReplace.NStr(r_jimusho("ShichosonCode")), 3) <> "131" Then
                        tarestsuri = NullReplace.NStr(r_jimusho("ShichosonCode"))

                        tareKazuSuri = 1

                        ' Select this municipality's header row in the working table. Rows added
                        ' below also match the filter, so later same-code rows reach them through
                        ' dv.Item(0).
                        dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND ShikuchosonCode = '" & tarestsuri & "'"

                        'データがない場合、新規レコードを作成する
                        If dv.Count <= 0 Then

                            ' No stored header row exists for this municipality, so a new one is
                            ' built with this office in slot 1 and every other field null or
                            ' unflagged.
                            Dim drHts As DataRow = r.Tables("M_HtsC20x03").NewRow

                            ' The office's JigyoshoNumber becomes the sort key, so the rebuilt
                            ' table follows office-number order.
                            drHts("sort") = NullReplace.NInt(r_jimusho("JigyoshoNumber"))
                            drHts("delkbn") = "I"

                            'Key項目
                            drHts("JimushoID") = UserContext.JimushoID
                            drHts("NaibuID") = UserContext.Komonsaki.NaibuID
                            drHts("ShikuchosonCode") = tarestsuri
                            drHts("TodofukenName") = NullReplace.NStr(r_jimusho("Todoufuken"))
                            drHts("ShichosonName") = NullReplace.NStr(r_jimusho("Shichoson"))

                            drHts("SeiriNumber") = DBNull.Value  '整理番号
                            drHts("JimushoCode") = DBNull.Value  '事務所コード
                            drHts("HojinNumber") = DBNull.Value  '法人番号
                            drHts("ShinkokuKbn") = DBNull.Value  '中間/確定

                            drHts("TeishutsusakiName") = DBNull.Value  '提出先
                            drHts("TeishutsusakiNameKbn") = False
                            'ここから住所
                            drHts("ShitenAddress") = Framework.Library.Strings.MidB2(NullReplace.NStr(r_jimusho("Todoufuken")).TrimEnd + NullReplace.NStr(r_jimusho("Shichoson")).TrimEnd + NullReplace.NStr(r_jimusho("Address")), 1, 48).Value
                            drHts("ShitenAddressJigyosyoRendo") = Framework.Library.Strings.MidB2(NullReplace.NStr(r_jimusho("Todoufuken")).TrimEnd + NullReplace.NStr(r_jimusho("Shichoson")).TrimEnd + NullReplace.NStr(r_jimusho("Address")), 1, 48).Value

                            drHts("ShitenAddressKbn") = False
                            ' Every header row gets the same head-office address computed before
                            ' the loop, passed through the same MidB2 call.
                            drHts("HontenAddress") = Framework.Library.Strings.MidB2(HontenAddress, 1, 48).Value
                            drHts("HontenAddressJigyosyoRendo") = Framework.Library.Strings.MidB2(HontenAddress, 1, 48).Value
                            drHts("HontenAddressKbn") = False

                            '納税地電話番号
                            drHts("NozeichiTelKbn") = False
                            ' The phone number is split on "-" into at most three stored parts.
                            ' "03-1234-5678" fills all three; a number without dashes fills only
                            ' the first part and nulls the other two. String.Split returns at
                            ' least one element, so the first part is always set through
                            ' replaceDBNull.
                            Dim tels As String() = NullReplace.NStr(r_jimusho("Tel")).Split(New Char(0) {"-"c})
                            If tels.Length > 0 Then
                                drHts("NozeichiTelShigaiRendo") = replaceDBNull(tels(0))
                            Else
                                drHts("NozeichiTelShigaiRendo") = DBNull.Value
                            End If
                            If tels.Length > 1 Then
                                drHts("NozeichiTelShinaiRendo") = replaceDBNull(tels(1))
                            Else
                                drHts("NozeichiTelShinaiRendo") = DBNull.Value
                            End If
                            If tels.Length > 2 Then
                                drHts("NozeichiTelBangoRendo") = replaceDBNull(tels(2))
                            Else
                                drHts("NozeichiTelBangoRendo") = DBNull.Value
                            End If

                            drHts("HojinName") = DBNull.Value  '法人名
                            drHts("HojinNameKbn") = False
                            drHts("HojinFurigana") = DBNull.Value  '法人名かな
                            drHts("HojinFuriganaKbn") = False

                            'ここから代表者
                            drHts("DaihyoshaFurigana") = DBNull.Value  '代表者（カナ）
                            drHts("DaihyoshaFuriganaKbn") = False
                            drHts("DaihyoshaName") = DBNull.Value  '代表者名
                            drHts("DaihyoshaNameKbn") = False

                            'ここから経理責任者
                            drHts("KeiriSekininshaName") = DBNull.Value  '氏名
                            drHts("KeiriSekininshaNameKbn") = False
                            drHts("KeiriSekininshaFurigana") = DBNull.Value  'ふりがな
                            drHts("KeiriSekininshaFuriganaKbn") = False
                            drHts("JigyoShumoku") = DBNull.Value   '事業種目
                            drHts("JigyoShumokuKbn") = False

                            'ここから計算表
                            drHts("ZennenHojinWarigaku") = DBNull.Value   '前年の法人割額
                            drHts("ZenTsukisu") = DBNull.Value   '前年の月数
                            drHts("YoteiShinkokuZeigaku") = DBNull.Value   '予定申告額
                            drHts("YoteiShinkokuZeigakuKbn") = False
                            drHts("ShuseiShinkokuHojinzeiGaku") = DBNull.Value   '修正申告額
                            drHts("HojinzeiGaku") = DBNull.Value   '申告納付すべき法人税額
                            drHts("KintoWarigakuJimushoTsukisu") = DBNull.Value   '適用する事業所の均等割額の月数
                            drHts("KintoWarigakuKingaku") = DBNull.Value   '均等割額
                            drHts("KintoWarigakuKingakuKbn") = False
                            drHts("KintoWarigakuKingakuTekiyou") = DBNull.Value   '（適用した均等割額）
                            drHts("Shichousonminzei") = DBNull.Value   'うち市町村民税額

                            'ここから事務所・事業所
                            drHts("JimushoJigyoushoName1") = NullReplace.NStr(r_jimusho("JigyoshoName"))
                            drHts("JimushoJigyoushoName1JigyosyoRendo") = NullReplace.NStr(r_jimusho("JigyoshoName"))
                            drHts("JimushoJigyoushoName1Kbn") = False
                            drHts("JimushoJigyoushoAddress1") = NullReplace.NStr(r_jimusho("Address"))
                            drHts("JimushoJigyoushoAddress1JigyosyoRendo") = NullReplace.NStr(r_jimusho("Address"))
                            drHts("JimushoJigyoushoAddress1Kbn") = False
                            drHts("JimushoJigyoushoJugyoin1") = NullReplace.NDec(r_jimusho("Jugyoshasu"))

                            ' Nulling slot 2 here lets the same-code branch above start from a
                            ' clean second slot.
                            drHts("JimushoJigyoushoName2") = DBNull.Value
                            drHts("JimushoJigyoushoName2JigyosyoRendo") = DBNull.Value
                            drHts("JimushoJigyoushoName2Kbn") = False
                            drHts("JimushoJigyoushoAddress2") = DBNull.Value
                            drHts("JimushoJigyoushoAddress2JigyosyoRendo") = DBNull.Value
                            drHts("JimushoJigyoushoAddress2Kbn") = False
                            drHts("JimushoJigyoushoJugyoin2") = DBNull.Value
                            drHts("JimushoJigyoushoJugyoinTotal") = DBNull.Value

                            '内訳書の作成をするか、しないの区分が分からないため作成しない
                            drHts("ZennenMeisaiHojinzeiGaku") = DBNull.Value
                            drHts("ZennenMeisaiHojinzeiGakuKakko") = DBNull.Value
                            drHts("ZennenMeisaiHojinWarigaku") = DBNull.Value
                            drHts("ZennenMeisaiForeignShotokuKojoGaku") = DBNull.Value
                            drHts("ZennenMeisaiGaikokuKojo") = DBNull.Value
                            drHts("ZennenMeisaiKasouKeiriKojo") = DBNull.Value
                            drHts("ZennenMeisaiSozeiJouyaku") = DBNull.Value
                            drHts("ZennenMeisaiNoufuHojinzei") = DBNull.Value
                            drHts("ZennenMeisaiShitoHitokukin") = DBNull.Value
                            drHts("ZennenMeisaiSashihikiHojinzei") = DBNull.Value
                            drHts("ZennenFrom") = DBNull.Value
                            drHts("ZennenTo") = DBNull.Value

                            drHts("ChoushuYuyogaku") = DBNull.Value  '徴収猶予額
                            drHts("KanyoZeirishiName") = DBNull.Value '関与税理士名
                            drHts("KanyoZeirishiNameKbn") = False

                            'ここから納付書情報
                            drHts("NofuKozaNumber") = DBNull.Value   '口座番号
                            drHts("NofuKanyusya") = DBNull.Value   '加入者
                            drHts("NofuShoriJiko") = DBNull.Value
                            drHts("NofuHojinzei") = DBNull.Value   '法人税
                            drHts("NofuHojinzeiKbn") = False
                            drHts("NofuKintowari") = DBNull.Value   '均等割
                            drHts("NofuKintowariKbn") = False
                            drHts("NofuChienkin") = DBNull.Value   '延滞金
                            drHts("NofuMei") = DBNull.Value
                            drHts("NofuKoban") = DBNull.Value
                            drHts("NofuKingaku") = DBNull.Value   '金額
                            drHts("NofuTotal") = DBNull.Value   '合計額
                            drHts("NofuBankName") = DBNull.Value   '金融機関名称
                            drHts("NofuShitenName") = DBNull.Value   '支店名
                            drHts("NofuTorimatomeZipCode") = DBNull.Value   '取りまとめ店郵便番号
                            drHts("NofuTorimatome") = DBNull.Value   '取りまとめ店
                            drHts("NofuShikuchosonCode") = DBNull.Value   '納付場所コード
                            drHts("NofuShikuchosonCodeKbn") = False
                            drHts("NofuShichosonName") = DBNull.Value   '納付場所名称
                            drHts("NofuShichosonNameKbn") = False

                            ' Adding the row makes it visible through dv under the current filter,
                            ' so dv.Item(0) refers to it for the next same-code offices.
                            r.Tables("M_HtsC20x03").Rows.Add(drHts)

                        Else
                            'データの更新
                            dv.Item(0).Item("sort") = NullReplace.NInt(r_jimusho("JigyoshoNumber"))
                            ' "U" marks the stored row as kept. Fields whose ...Kbn flag is True
                            ' keep their stored values; the rest are refreshed from this office.
                            dv.Item(0).Item("delkbn") = "U"
                            If NullReplace.NBool(dv.Item(0).Item("ShitenAddressKbn")) = False Then
                                dv.Item(0).Item("ShitenAddress") = Framework.Library.Strings.MidB2(NullReplace.NStr(r_jimusho("Todoufuken")).TrimEnd + NullReplace.NStr(r_jimusho("Shichoson")).TrimEnd + NullReplace.NStr(r_jimusho("Address")), 1, 48).Value
                            End If
                            If NullReplace.NBool(dv.Item(0).Item("HontenAddressKbn")) = False Then
                                dv.Item(0).Item("HontenAddress") = Framework.Library.Strings.MidB2(HontenAddress, 1, 48).Value
                            End If

                            ' The JigyosyoRendo copies are refreshed whatever the Kbn flags are,
                            ' so they always reflect the current office data.
                            dv.Item(0).Item("ShitenAddressJigyosyoRendo") = Framework.Library.Strings.MidB2(NullReplace.NStr(r_jimusho("Todoufuken")).TrimEnd + NullReplace.NStr(r_jimusho("Shichoson")).TrimEnd + NullReplace.NStr(r_jimusho("Address")), 1, 48).Value
                            dv.Item(0).Item("HontenAddressJigyosyoRendo") = Framework.Library.Strings.MidB2(HontenAddress, 1, 48).Value

                            ' Same three-part phone split as for a new row.
                            Dim tels As String() = NullReplace.NStr(r_jimusho("Tel")).Split(New Char(0) {"-"c})
                            If tels.Length > 0 Then
                                dv.Item(0).Item("NozeichiTelShigaiRendo") = replaceDBNull(tels(0))
                            Else
                                dv.Item(0).Item("NozeichiTelShigaiRendo") = DBNull.Value
                            End If
                            If tels.Length > 1 Then
                                dv.Item(0).Item("NozeichiTelShinaiRendo") = replaceDBNull(tels(1))
                            Else
                                dv.Item(0).Item("NozeichiTelShinaiRendo") = DBNull.Value
                            End If
                            If tels.Length > 2 Then
                                dv.Item(0).Item("NozeichiTelBangoRendo") = replaceDBNull(tels(2))
                            Else
                                dv.Item(0).Item("NozeichiTelBangoRendo") = DBNull.Value
                            End If

                            If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoName1Kbn")) = False Then
                                dv.Item(0).Item("JimushoJigyoushoName1") = NullReplace.NStr(r_jimusho("JigyoshoName"))
                            End If

                            If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoAddress1Kbn")) = False Then
                                dv.Item(0).Item("JimushoJigyoushoAddress1") = NullReplace.NStr(r_jimusho("Address"))
                            End If

                            ' Slot 2 is cleared unless flagged, so offices that follow with the
                            ' same code rebuild it from scratch rather than adding to old values.
                            If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoName2Kbn")) = False Then
                                dv.Item(0).Item("JimushoJigyoushoName2") = DBNull.Value
                            End If

                            If NullReplace.NBool(dv.Item(0).Item("JimushoJigyoushoAddress2Kbn")) = False Then
                                dv.Item(0).Item("JimushoJigyoushoAddress2") = DBNull.Value
                            End If

                            dv.Item(0).Item("JimushoJigyoushoName1JigyosyoRendo") = NullReplace.NStr(r_jimusho("JigyoshoName"))
                            dv.Item(0).Item("JimushoJigyoushoAddress1JigyosyoRendo") = NullReplace.NStr(r_jimusho("Address"))
                            dv.Item(0).Item("JimushoJigyoushoJugyoin1") = NullReplace.NDec(r_jimusho("Jugyoshasu"))


                            ' The unflagged slot-2 copies and the slot-2 employee total are reset
                            ' to null. The sum in the same-code branch then counts only this run's
                            ' offices.
                            dv.Item(0).Item("JimushoJigyoushoName2JigyosyoRendo") = DBNull.Value
                            dv.Item(0).Item("JimushoJigyoushoAddress2JigyosyoRendo") = DBNull.Value
                            dv.Item(0).Item("JimushoJigyoushoJugyoin2") = DBNull.Value
                            ' Commit the edits made through the DataRowView before the filter is
                            ' changed for the next municipality.
                            dv.Item(0).EndEdit()
                        End If


                    End If

                End If


            Next

            ' Keep only rows marked "I" or "U". Stored rows that matched no office still have a
            ' null delkbn and are dropped, and the result is ordered by office number.
            dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            dv.Sort = "sort"
            ' The caller's table is emptied and refilled from the filtered view. ds is changed in
            ' place, and the same object is what the function returns.
            ds.Tables("M_HtsC20x03").Rows.Clear()

            ' makeRowFromViewRow is given the columns of the caller's table, so the new row is
            ' built against that table's schema and not the working one with sort and delkbn.
            For Each dvr As DataRowView In dv
                Dim r1 As DataRow = ds.Tables("M_HtsC20x03").NewRow
                r1 = makeRowFromViewRow(r1, ds.Tables("M_HtsC20x03").Columns, dvr)
                ds.Tables("M_HtsC20x03").Rows.Add(r1)
            Next


            'M_HtsC20x03Meisai関連
            r.Merge(ds.Tables("M_HtsC20x03Meisai"))
            ' The detail table gets the same helper columns so that unmatched detail rows can be
            ' dropped the same way.
            r.Tables("M_HtsC20x03Meisai").Columns.Add("sort", GetType(Integer))
            r.Tables("M_HtsC20x03Meisai").Columns.Add("delkbn", GetType(String))
            dv = r.Tables("M_HtsC20x03Meisai").DefaultView

            ' One running sort value across all header rows keeps detail rows grouped by header
            ' order, and by MeisaiID within a header.
            Dim i_sort As Integer = 1

            For Each r_hts As DataRow In ds.Tables("M_HtsC20x03").Rows
                Dim r_hts_shikuchoson_code As String = NullReplace.NStr(r_hts("ShikuchosonCode"))

                ' Detail rows are looked up for each rebuilt header row, so details for
                ' municipalities that no longer have a header are never marked and are discarded.
                dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND ShikuchosonCode = '" & r_hts_shikuchoson_code & "'"
                dv.Sort = "MeisaiID"
                ' A header with no stored details gets eight fresh rows, MeisaiID 0 through 7,
                ' with every value null and the flag False.
                If dv.Count <= 0 Then
                    Dim meisaiID As Integer = 0

                    ' Example of the running sort: if the first header is new, its eight rows take
                    ' sort 1–8, and a second header with eight stored rows continues with 9–16.
                    For meisaiID = 0 To 7
                        Dim _r_hts As DataRow = r.Tables("M_HtsC20x03Meisai").NewRow
                        _r_hts("sort") = i_sort
                        _r_hts("delkbn") = "I"
                        _r_hts("JimushoID") = NullReplace.NStr(r_hts("JimushoID"))
                        _r_hts("NaibuID") = NullReplace.NInt(r_hts("NaibuID"))
                        _r_hts("ShikuchosonCode") = NullReplace.NStr(r_hts("ShikuchosonCode"))
                        _r_hts("MeisaiID") = meisaiID
                        _r_hts("KuName") = DBNull.Value
                        _r_hts("KuCode") = DBNull.Value
                        _r_hts("Tsuki") = DBNull.Value
                        _r_hts("Jugyosha") = DBNull.Value
                        _r_hts("KintowariGaku") = DBNull.Value
                        _r_hts("KintowariGakuKbn") = False
                        r.Tables("M_HtsC20x03Meisai").Rows.Add(_r_hts)

                        i_sort = i_sort + 1
                    Next

                Else
                    '既存のデータを更新する
                    For Each dvr As DataRowView In dv
                        ' Stored detail rows are kept as "U" in MeisaiID order, and only their
                        ' sort value changes.
                        dvr.Item("sort") = i_sort
                        dvr.Item("delkbn") = "U"
                        dv.Item(0).EndEdit()
                        i_sort = i_sort + 1
                    Next
                End If
            Next

            ' As with the header table, only marked detail rows survive, ordered by the running
            ' sort value.
            dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            dv.Sort = "sort"
            ' The caller's detail table is cleared and refilled the same way as the header table,
            ' through makeRowFromViewRow with its own columns.
            ds.Tables("M_HtsC20x03Meisai").Rows.Clear()

            For Each dvr As DataRowView In dv
                Dim r1 As DataRow = ds.Tables("M_HtsC20x03Meisai").NewRow
                r1 = makeRowFromViewRow(r1, ds.Tables("M_HtsC20x03Meisai").Columns, dvr)
                ds.Tables("M_HtsC20x03Meisai").Rows.Add(r1)
            Next

            ' The DataSet passed in is returned after both of its tables have been rebuilt.
            Return ds

        End Function

    End Class
End Namespace

' Rebuilds two per-prefecture tables in the caller's DataSet, M_HtsYoteiDofukenSono2 and
' M_HtsYoteiDofukenSono2Jiyo, so that they match the prefectures of the offices flagged
' ShuJigyoshoKbn in M_HtsJigyoshoInfo. Both methods follow the same path. Each copies the target
' table into a scratch DataSet and adds working "sort" and "delkbn" columns. It walks the flagged
' office rows, inserting a default row ("I") or updating the matching stored row ("U") for each
' prefecture code. It then keeps only marked rows, orders them by office number and rewrites the
' caller's table in place. The methods share no state; each needs M_HtsJigyoshoInfo and its own
' target table to be present in the DataSet.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports Jalnorex.Pap05.Framework.Library.Serialize
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.DataAccess.Transaction
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Returns the same DataSet it receives, with M_HtsYoteiDofukenSono2 replaced. Stored rows
        ''' for prefectures still held by a flagged office keep their user-entered values, but their
        ''' address and phone "Rendo" fields are refreshed from that office. New prefectures get a
        ''' row of nulls and False flags.
        ''' </summary>
        Private Function remakeM_HtsYoteiDofukenSono2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Head-office address used for the Honten columns. It stays empty unless the first
            ' office row has Shurui "0".
            Dim inAddBr As String
            Dim dsret As New DataSet
            ' Merging into an empty DataSet puts a copy of the table into dsret, so the working
            ' columns added below exist only on the copy and the caller's schema is untouched.
            dsret.Merge(ds.Tables("M_HtsYoteiDofukenSono2"))
            dsret.Tables("M_HtsYoteiDofukenSono2").Columns.Add("sort", GetType(Integer))
            ' delkbn stays null on every copied stored row until the loop marks it, and the final
            ' filter relies on that.
            dsret.Tables("M_HtsYoteiDofukenSono2").Columns.Add("delkbn", GetType(String))

            Dim inPrevTodoufukenCode As String
            ' This single view is refiltered per prefecture in the loop and refiltered and sorted
            ' once more at the end to produce the output order.
            Dim dvListDofukenSono2 As DataView = dsret.Tables("M_HtsYoteiDofukenSono2").DefaultView
            inAddBr = ""
            ' Only row 0 is checked, so the head-office address comes from whichever office row is
            ' first in the table. If that row's Shurui is not "0", or the table is empty, inAddBr
            ' stays "".
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 Then
                If NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shurui")) = "0" Then
                    inAddBr = NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Todoufuken")).TrimEnd() _
                              & NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shichoson")).TrimEnd() _
                              & NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Address"))
                End If
            End If
            ' The sentinel is longer than two characters, so it can never equal a two-character
            ' prefix, and the first office row always triggers a lookup.
            inPrevTodoufukenCode = "DummyString"
            ' Only offices whose ShuJigyoshoKbn matches 'True' contribute prefectures; every other
            ' office row is ignored.
            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Select("ShuJigyoshoKbn = 'True'")
                ' Only consecutive duplicates are skipped. For codes "13101", "13102", "27100",
                ' the second row is skipped because "13" equals the previous prefix. For "13101",
                ' "27100", "13102", "13" is looked up again, lands in the update branch and
                ' overwrites sort and the Rendo fields with the later office. Left returns the
                ' whole string when it is shorter than two characters.
                If Left(NStr(dr("ShichosonCode")), 2) <> inPrevTodoufukenCode Then
                    inPrevTodoufukenCode = Left(NStr(dr("ShichosonCode")), 2)
                    dvListDofukenSono2.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID _
                        & " AND TodofukenCode = '" & inPrevTodoufukenCode & "'"
                    ' No stored or already-added row exists for this prefecture yet, so a new one
                    ' is built; the view count reflects rows added in earlier iterations too.
                    If dvListDofukenSono2.Count <= 0 Then
                        Dim drDofukenSono2 As DataRow = dsret.Tables("M_HtsYoteiDofukenSono2").NewRow()
                        'KEY設定
                        drDofukenSono2("sort") = NInt(dr("JigyoshoNumber"))
                        ' "I" marks the row as created in this pass, which lets it through the
                        ' final delkbn filter.
                        drDofukenSono2("delkbn") = "I"
                        drDofukenSono2("JimushoID") = UserContext.JimushoID
                        drDofukenSono2("NaibuID") = UserContext.Komonsaki.NaibuID
                        drDofukenSono2("TodofukenCode") = inPrevTodoufukenCode
                        drDofukenSono2("TodofukenName") = NStr(dr("Todoufuken"))
                        drDofukenSono2("SeiriNumber") = DBNull.Value
                        drDofukenSono2("JimushoNumber") = DBNull.Value
                        drDofukenSono2("HojinNumber") = DBNull.Value
                        drDofukenSono2("ShinokuKbn") = DBNull.Value
                        drDofukenSono2("TeishutsuKenzeiName") = DBNull.Value
                        drDofukenSono2("TeishutsuKenzeiNameKbn") = False
                        ' The address joins prefecture, municipality and street from the office
                        ' row, with the first two trimmed of trailing spaces. It is then cut by
                        ' Strings.MidB2 from position 1 with length 60.
                        drDofukenSono2("SheitenAddress") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd() _
                                              & NStr(dr("Shichoson")).TrimEnd() _
                                              & NStr(dr("Address")), 1, 60).Value
                        ' The same joined, cut value also fills the Rendo copy, so on a new row
                        ' both columns start equal.
                        drDofukenSono2("SheitenAddressJigyosyoRendo") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd() _
                                              & NStr(dr("Shichoson")).TrimEnd() _
                                              & NStr(dr("Address")), 1, 60).Value
                        drDofukenSono2("ShitenAddressKbn") = False
                        ' Both Honten columns take the same cut head-office address; with an empty
                        ' inAddBr they are derived from "".
                        drDofukenSono2("HontenAddress") = Strings.MidB2(inAddBr, 1, 60).Value
                        drDofukenSono2("HontenAddressJigyosyoRendo") = Strings.MidB2(inAddBr, 1, 60).Value
                        drDofukenSono2("HontenAddressKbn") = False
                        drDofukenSono2("NozeichiTelKbn") = False
                        ' Splitting on '-' fills the three phone parts in order. "03-1234-5678"
                        ' fills all three parts, while "0312345678" yields one part, leaving the
                        ' second and third DBNull. Parts beyond the third are dropped.
                        Dim drPhoneNumber() As String = NStr(dr("Tel")).Split("-"c)
                        If drPhoneNumber.Length > 0 Then
                            drDofukenSono2("NozeichiTelShigaiRendo") = replaceDBNull(drPhoneNumber(0))
                        Else
                            drDofukenSono2("NozeichiTelShigaiRendo") = DBNull.Value
                        End If
                        If drPhoneNumber.Length > 1 Then
                            drDofukenSono2("NozeichiTelShinaiRendo") = replaceDBNull(drPhoneNumber(1))
                        Else
                            drDofukenSono2("NozeichiTelShinaiRendo") = DBNull.Value
                        End If
                        If drPhoneNumber.Length > 2 Then
                            drDofukenSono2("NozeichiTelBangoRendo") = replaceDBNull(drPhoneNumber(2))
                        Else
                            drDofukenSono2("NozeichiTelBangoRendo") = DBNull.Value
                        End If

                        ' Every Kbn flag on a new row starts False; in the update branch, the
                        ' Shiten and Honten flags gate whether the plain address columns are
                        ' overwritten.
                        drDofukenSono2("HojinNameKbn") = False
                        drDofukenSono2("HojinFuriganaKbn") = False
                        drDofukenSono2("DaihyoshaNameKbn") = False
                        drDofukenSono2("DaihyoshaFuriganaKbn") = False
                        drDofukenSono2("KeiriSekininshaNameKbn") = False
                        drDofukenSono2("KeiriSekininshaFuriganaKbn") = False
                        drDofukenSono2("JigyoShumokuKbn") = False
                        drDofukenSono2("TominzeiZennenHojinwari") = DBNull.Value
                        drDofukenSono2("TominzeiYoteiShinkoku") = DBNull.Value
                        drDofukenSono2("TominzeiYoteiShinkokuKbn") = False
                        drDofukenSono2("TominzeiShuseiToukiHojinzei") = DBNull.Value
                        drDofukenSono2("TominzeiNoufuHojinzei") = DBNull.Value
                        drDofukenSono2("TominzeiKintowariTsukisu") = DBNull.Value
                        drDofukenSono2("TominzeiKintowariCalc") = DBNull.Value
                        drDofukenSono2("TominzeiKintowariCalcKbn") = False
                        drDofukenSono2("TominzeiKintowariKingaku") = DBNull.Value
                        drDofukenSono2("TominzeiNoufuGaku") = DBNull.Value
                        drDofukenSono2("JigyoZeigaku") = DBNull.Value
                        drDofukenSono2("ZenTsukisu") = DBNull.Value
                        drDofukenSono2("D1ShotokuWarigaku") = DBNull.Value
                        drDofukenSono2("D1ShotokuWarigakuKbn") = False
                        drDofukenSono2("D1FukakachiWarigaku") = DBNull.Value
                        drDofukenSono2("D1FukakachiWarigakuKbn") = False
                        drDofukenSono2("D1ShihonWarigaku") = DBNull.Value
                        drDofukenSono2("D1ShihonWarigakuKbn") = False
                        drDofukenSono2("D1ShunyuWarigaku") = DBNull.Value
                        drDofukenSono2("D1ShunyuWarigakuKbn") = False
                        drDofukenSono2("D3ShotokuWarigaku") = DBNull.Value
                        drDofukenSono2("D3ShotokuWarigakuKbn") = False
                        drDofukenSono2("D3FukakachiWarigaku") = DBNull.Value
                        drDofukenSono2("D3FukakachiWarigakuKbn") = False
                        drDofukenSono2("D3ShihonWarigaku") = DBNull.Value
                        drDofukenSono2("D3ShihonWarigakuKbn") = False
                        drDofukenSono2("D3ShunyuWarigaku") = DBNull.Value
                        drDofukenSono2("D3ShunyuWarigakuKbn") = False
                        drDofukenSono2("ZenJigyonendoChihozeiTokubetsu") = DBNull.Value
                        drDofukenSono2("Tokubetsuzeigaku") = DBNull.Value
                        drDofukenSono2("TokubetsuzeigakuKbn") = False
                        drDofukenSono2("YoteiShinkokuZeigaku") = DBNull.Value
                        drDofukenSono2("ShuseiJigyozeigaku") = DBNull.Value
                        drDofukenSono2("NoufuJigyozeigaku") = DBNull.Value
                        drDofukenSono2("ChoshuYuyoZeiGaku") = DBNull.Value
                        drDofukenSono2("ZennendoFrom") = DBNull.Value
                        drDofukenSono2("ZennendoTo") = DBNull.Value
                        drDofukenSono2("Bikou") = DBNull.Value
                        drDofukenSono2("HtsJimushoName") = DBNull.Value
                        drDofukenSono2("HtsJimushoNameKbn") = False
                        drDofukenSono2("KanyoZeirishiName") = DBNull.Value
                        drDofukenSono2("KanyoZeirishiNameKbn") = False
                        drDofukenSono2("KanyoZeirishiTel") = DBNull.Value
                        drDofukenSono2("KanyoZeirishiTelKbn") = False
                        ' NofuTodofukenNumber is seeded with the same two-character prefecture
                        ' code used as the key.
                        drDofukenSono2("NofuTodofukenNumber") = inPrevTodoufukenCode
                        drDofukenSono2("NofuKozaNumber") = DBNull.Value
                        drDofukenSono2("NofuKanyusha") = DBNull.Value
                        drDofukenSono2("NofuShoriJiko") = DBNull.Value
                        drDofukenSono2("NofuKanriNumber") = DBNull.Value
                        drDofukenSono2("NofuKanriNumberKbn") = False
                        drDofukenSono2("NofudofuHojinzei") = DBNull.Value
                        drDofukenSono2("NofudofuHojinzeiKbn") = False
                        drDofukenSono2("NofudofuKintowari") = DBNull.Value
                        drDofukenSono2("NofudofuKintowariKbn") = False
                        drDofukenSono2("NofudofuEntaikin") = DBNull.Value
                        drDofukenSono2("NofudofuTotal") = DBNull.Value
                        drDofukenSono2("NofuJigyoShotokuwari") = DBNull.Value
                        drDofukenSono2("NofuJigyoShotokuwariKbn") = False
                        drDofukenSono2("NofuJigyoFukakatiwari") = DBNull.Value
                        drDofukenSono2("NofuJigyoFukakatiwariKbn") = False
                        drDofukenSono2("NofuJigyoShihonwari") = DBNull.Value
                        drDofukenSono2("NofuJigyoShihonwariKbn") = False
                        drDofukenSono2("NofuJigyoShunyuwari") = DBNull.Value
                        drDofukenSono2("NofuJigyoShunyuwariKbn") = False
                        drDofukenSono2("NofuJigyoChihohojintokubetsu") = DBNull.Value
                        drDofukenSono2("NofuJigyoChihohojintokubetsuKbn") = False
                        drDofukenSono2("NofuJigyoChihohojintokubetsuTotal") = DBNull.Value
                        drDofukenSono2("NofuJigyoEntaikin") = DBNull.Value
                        drDofukenSono2("NofuJigyoKashoshinkokuKasan") = DBNull.Value
                        drDofukenSono2("NofuJigyoFushinkokuKasan") = DBNull.Value
                        drDofukenSono2("NofuJigyoJukasan") = DBNull.Value
                        drDofukenSono2("NofuJigyoTotal") = DBNull.Value
                        drDofukenSono2("Total") = DBNull.Value
                        drDofukenSono2("KazeiJimusho") = DBNull.Value
                        drDofukenSono2("NofuBankName") = DBNull.Value
                        drDofukenSono2("NofuShitenName") = DBNull.Value
                        drDofukenSono2("NofuTorimatomeZipCode") = DBNull.Value
                        drDofukenSono2("NofuTorimatome") = DBNull.Value
                        ' Adding the row to the scratch table makes it visible to the filtered
                        ' view, so a later office with the same prefix updates this row instead of
                        ' adding another.
                        dsret.Tables("M_HtsYoteiDofukenSono2").Rows.Add(drDofukenSono2)
                    Else
                        ' Only the first matching row is updated. If the filter matched several
                        ' stored rows, the others keep a null delkbn and are dropped by the final
                        ' filter.
                        dvListDofukenSono2.Item(0)("sort") = NInt(dr("JigyoshoNumber"))
                        dvListDofukenSono2.Item(0)("delkbn") = "U"
                        ' When ShitenAddressKbn is True the stored branch address is kept; only
                        ' the Rendo copy on the next statement is refreshed regardless of the
                        ' flag.
                        If NBool(dvListDofukenSono2.Item(0)("ShitenAddressKbn")) = False Then
                            dvListDofukenSono2.Item(0)("SheitenAddress") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd() _
                                              & NStr(dr("Shichoson")).TrimEnd() _
                                              & NStr(dr("Address")), 1, 60).Value
                        End If
                        dvListDofukenSono2.Item(0)("SheitenAddressJigyosyoRendo") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd() _
                                              & NStr(dr("Shichoson")).TrimEnd() _
                                              & NStr(dr("Address")), 1, 60).Value
                        ' The head-office address follows the same rule: the plain column is kept
                        ' when HontenAddressKbn is True, while the Rendo column always takes
                        ' inAddBr.
                        If NBool(dvListDofukenSono2.Item(0)("HontenAddressKbn")) = False Then
                            dvListDofukenSono2.Item(0)("HontenAddress") = Strings.MidB2(inAddBr, 1, 60).Value
                        End If
                        dvListDofukenSono2.Item(0)("HontenAddressJigyosyoRendo") = Strings.MidB2(inAddBr, 1, 60).Value
                        ' Phone parts are always refreshed on existing rows, with the same split
                        ' and DBNull rules as for new rows.
                        Dim drPhoneNumber() As String = NStr(dr("Tel")).Split("-"c)
                        If drPhoneNumber.Length > 0 Then
                            dvListDofukenSono2.Item(0)("NozeichiTelShigaiRendo") = replaceDBNull(drPhoneNumber(0))
                        Else
                            dvListDofukenSono2.Item(0)("NozeichiTelShigaiRendo") = DBNull.Value
                        End If
                        If drPhoneNumber.Length > 1 Then
                            dvListDofukenSono2.Item(0)("NozeichiTelShinaiRendo") = replaceDBNull(drPhoneNumber(1))
                        Else
                            dvListDofukenSono2.Item(0)("NozeichiTelShinaiRendo") = DBNull.Value
                        End If
                        If drPhoneNumber.Length > 2 Then
                            dvListDofukenSono2.Item(0)("NozeichiTelBangoRendo") = replaceDBNull(drPhoneNumber(2))
                        Else
                            dvListDofukenSono2.Item(0)("NozeichiTelBangoRendo") = DBNull.Value
                        End If
                        ' Commits the pending DataRowView edit so that the changed values are in
                        ' the row before the view is refiltered.
                        dvListDofukenSono2.Item(0).EndEdit()
                    End If
                End If
            Next
            ' Keeps only rows marked "I" or "U" in this pass. For example, if stored rows exist
            ' for "13" and "14" but flagged offices lie only in "13", the "14" row is left out of
            ' the result.
            dvListDofukenSono2.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' Orders ascending by the integer office number stored in sort, so prefectures appear
            ' in the order of their first or updating office.
            dvListDofukenSono2.Sort = "sort"
            ' The caller's table is emptied and refilled from the view. The scratch columns sort
            ' and delkbn exist only on the copy, so they are not part of the rebuilt rows' schema.
            ds.Tables("M_HtsYoteiDofukenSono2").Rows.Clear()
            For Each dt As DataRowView In dvListDofukenSono2
                Dim dr As DataRow = ds.Tables("M_HtsYoteiDofukenSono2").NewRow()
                ' A fresh row of the original table's schema is handed to makeRowFromViewRow
                ' together with that table's columns and the view row, and the row it returns is
                ' the one added.
                dr = makeRowFromViewRow(dr, ds.Tables("M_HtsYoteiDofukenSono2").Columns, dt)
                ds.Tables("M_HtsYoteiDofukenSono2").Rows.Add(dr)
            Next
            ' The caller's DataSet instance is returned, now holding the rebuilt table; dsret is
            ' discarded.
            Return ds
        End Function

        ''' <summary>
        ''' Applies the same reconciliation to M_HtsYoteiDofukenSono2Jiyo, but has no address or
        ''' phone handling. New prefectures get a row of nulls and False flags, and existing rows
        ''' only get their sort key and "U" mark, so their stored values pass through unchanged.
        ''' </summary>
        Private Function remakeM_HtsYoteiDofukenSono2Jiyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim dsret As New DataSet
            ' As in the method above, the working columns are added to a merged copy so that the
            ' caller's table schema is not changed.
            dsret.Merge(ds.Tables("M_HtsYoteiDofukenSono2Jiyo"))
            dsret.Tables("M_HtsYoteiDofukenSono2Jiyo").Columns.Add("sort", GetType(Integer))
            dsret.Tables("M_HtsYoteiDofukenSono2Jiyo").Columns.Add("delkbn", GetType(String))

            Dim inPrevTodoufukenCode As String
            Dim dvListDofukenSono2Jiyo As DataView = dsret.Tables("M_HtsYoteiDofukenSono2Jiyo").DefaultView
            ' Same sentinel rule as above: the first flagged office always causes a lookup, and
            ' only consecutive duplicate prefixes are skipped.
            inPrevTodoufukenCode = "DummyString"
            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Select("ShuJigyoshoKbn = 'True'")
                If Left(NStr(dr("ShichosonCode")), 2) <> inPrevTodoufukenCode Then
                    inPrevTodoufukenCode = Left(NStr(dr("ShichosonCode")), 2)
                    ' Uses the same office, client and prefecture filter as the sibling method, so
                    ' both tables end up keyed by the same set of prefecture codes.
                    dvListDofukenSono2Jiyo.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID _
                        & " AND TodofukenCode = '" & inPrevTodoufukenCode & "'"
                    If dvListDofukenSono2Jiyo.Count <= 0 Then
                        Dim drDofukenSono2Jiyo As DataRow = dsret.Tables("M_HtsYoteiDofukenSono2Jiyo").NewRow()
                        'KEY設定
                        drDofukenSono2Jiyo("sort") = NInt(dr("JigyoshoNumber"))
                        ' "I" lets the new row pass the final delkbn filter, just as in the
                        ' sibling method.
                        drDofukenSono2Jiyo("delkbn") = "I"
                        drDofukenSono2Jiyo("JimushoID") = UserContext.JimushoID
                        drDofukenSono2Jiyo("NaibuID") = UserContext.Komonsaki.NaibuID
                        drDofukenSono2Jiyo("TodofukenCode") = inPrevTodoufukenCode
                        drDofukenSono2Jiyo("TodofukenName") = NStr(dr("Todoufuken"))
                        drDofukenSono2Jiyo("ZennenMeisaiHojinzeiKobetu") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiHojinzeiKobetuKakko") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiHojinzeiWarigaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiTodofukenKifuKojoGaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiForeignShotokuKojoGaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiGaikokuHojinKojo") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiKasouKeiri") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiSozeiJoyaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiNoufuHojinzei") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiNoufuHojinzeiKbn") = False
                        drDofukenSono2Jiyo("ZennenMeisaiTokubetsuTorimodoshiKojoGaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenMeisaiSashihikiHojinzeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShotokuwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShotokuwariShotokuGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShotokuwariShotokuZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenFukakachiwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenFukakachiwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenFukakachiwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenFukakachiwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenFukakachiwariZeigakuKbn") = False
                        drDofukenSono2Jiyo("D1ZennenShihonwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShihonwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShihonwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShihonwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1ZennenShihonwariZeigakuKbn") = False
                        drDofukenSono2Jiyo("D3ZennenShotokuwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShotokuwariShotokuGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShotokuwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShotokuwariShotokuZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShotokuwariShotokuZeigakuKbn") = False
                        drDofukenSono2Jiyo("D3ZennenFukakachiwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenFukakachiwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenFukakachiwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenFukakachiwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenFukakachiwariZeigakuKbn") = False
                        drDofukenSono2Jiyo("D3ZennenShihonwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShihonwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShihonwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShihonwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShihonwariZeigakuKbn") = False
                        drDofukenSono2Jiyo("D3ZennenShunyuwariTotal") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShunyuwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShunyuwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShunyuwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3ZennenShunyuwariZeigakuKbn") = False
                        drDofukenSono2Jiyo("ZennenTotalJigyozei") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenJigyoTokuteiKifuKojoGaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenKasouKeiri") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenSozeiJoyaku") = DBNull.Value
                        drDofukenSono2Jiyo("ZennenNofuJigyozei") = DBNull.Value
                        drDofukenSono2Jiyo("D1NofuJigyoZeiFukakachiGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1NofuJigyoZeiFukakachiGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1NofuJigyoZeiShihonGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1NofuJigyoZeiShihonGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3NofuJigyoZeiShotokuwariGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3NofuJigyoZeiFukakachiGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3NofuJigyoZeiShihonGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3NofuJigyoZeiShunyuGaku") = DBNull.Value
                        drDofukenSono2Jiyo("D1ShotokuwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D1ShotokuwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D1ShotokuwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("D3ShotokuwariKazei") = DBNull.Value
                        drDofukenSono2Jiyo("D3ShotokuwariZeiritsu") = DBNull.Value
                        drDofukenSono2Jiyo("D3ShotokuwariZeigaku") = DBNull.Value
                        drDofukenSono2Jiyo("TotalChihoHojin") = DBNull.Value
                        drDofukenSono2Jiyo("KasokeiriKojogaku") = DBNull.Value
                        drDofukenSono2Jiyo("SozeiKojogaku") = DBNull.Value
                        drDofukenSono2Jiyo("NofuChihoHojin") = DBNull.Value
                        ' Adding to the scratch table makes the row visible to later lookups of
                        ' the same prefix through the view.
                        dsret.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Add(drDofukenSono2Jiyo)
                    Else
                        ' Only the sort key and mark change here; EndEdit below commits them
                        ' before the view is refiltered.
                        dvListDofukenSono2Jiyo.Item(0)("sort") = NInt(dr("JigyoshoNumber"))
                        dvListDofukenSono2Jiyo.Item(0)("delkbn") = "U"
                        dvListDofukenSono2Jiyo.Item(0).EndEdit()
                    End If
                End If
            Next
            ' Rows from the stored table that no flagged office prefecture touched still have a
            ' null delkbn and are dropped here.
            dvListDofukenSono2Jiyo.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            dvListDofukenSono2Jiyo.Sort = "sort"

            ' Rebuilds the caller's table from the filtered, office-ordered view through
            ' makeRowFromViewRow, as for the sibling table.
            ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Clear()
            For Each dt As DataRowView In dvListDofukenSono2Jiyo
                Dim dr As DataRow = ds.Tables("M_HtsYoteiDofukenSono2Jiyo").NewRow()
                dr = makeRowFromViewRow(dr, ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Columns, dt)
                ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Add(dr)
            Next

            ' Returns the caller's DataSet, so callers may chain this with
            ' remakeM_HtsYoteiDofukenSono2 on the same instance in either order.
            Return ds
        End Function

    End Class
End Namespace

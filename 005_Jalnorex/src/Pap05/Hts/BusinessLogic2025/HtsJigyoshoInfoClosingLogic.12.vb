' Rebuilds the per-prefecture interim filing rows from the company's business offices during
' closing. Each main office contributes the two-digit prefecture prefix of its municipality code.
' The stored rows are copied into a working DataSet with two extra columns, sort and delkbn. These
' record which rows were created or refreshed and in what order they belong. An office whose
' prefix matches a stored row refreshes its address and phone fields, and otherwise a new row is
' filled with defaults. The caller's table is then emptied and refilled from the marked rows only,
' ordered by office number, and the same DataSet is returned.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.BusinessLogic2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase
        ''' <summary>
        ''' Expects ds to hold both M_HtsYoteiDofuken and M_HtsJigyoshoInfo. UserContext supplies
        ''' JimushoID and Komonsaki.NaibuID, which are used both to find existing rows and to stamp
        ''' new ones. The result is ds itself, modified in place, not a new DataSet.
        ''' </summary>
        Private Function remakeM_HtsYoteiDofuken(ByVal UserContext As Framework.Data.UserContextData _
                                                      , ByVal ds As DataSet) As DataSet

            Dim res As DataSet

            res = New DataSet
            ' Merge copies the table into res as a separate table, so the columns added next exist
            ' only in the copy and the original table keeps its schema for the rebuild at the end.
            res.Merge(ds.Tables("M_HtsYoteiDofuken"))
            ' sort receives the office number of the office that last touched the row. delkbn
            ' receives "I" for inserted or "U" for updated. Stored rows that no office matches
            ' keep a null delkbn, which the final filter uses to drop them.
            res.Tables("M_HtsYoteiDofuken").Columns.Add("sort", GetType(Integer))
            res.Tables("M_HtsYoteiDofuken").Columns.Add("delkbn", GetType(String))

            Dim YoteiDfn As DataView
            ' One view serves every lookup; its RowFilter is reassigned per prefix, and it also
            ' sees rows added to the copy during the loop.
            YoteiDfn = res.Tables("M_HtsYoteiDofuken").DefaultView

            Dim AnModify As String                                                 '安全モデファイ市区町村コード

            ' The head-office address is built only when the first office row has Shurui "0". With
            ' no office rows or any other type it stays empty, and the head-office address fields
            ' are then filled from the empty string.
            AnModify = ""
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 Then
                If NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shurui")) = "0" Then
                    AnModify = NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Todoufuken")).TrimEnd _
                                                + NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shichoson")).TrimEnd _
                                                + NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Address"))
                End If
            End If

            Dim beforeJimu As String
            ' The sentinel is longer than two characters, so it never equals a prefix and the
            ' first office is always processed. Afterwards only consecutive offices with the same
            ' prefix are skipped. A prefix that returns after a different one goes through the
            ' lookup again, finds the row made earlier and takes the update branch.
            beforeJimu = "DummyString"
            'Ver11.2.4 H25/08/07
            For Each drJigyo In ds.Tables("M_HtsJigyoshoInfo").Select("ShuJigyoshoKbn = 'True'")

                'Ver11.2.4 H25/08/07
                If Left(NullReplace.NStr(drJigyo("ShichosonCode")), 2) <> beforeJimu Then

                    beforeJimu = Left(NullReplace.NStr(drJigyo("ShichosonCode")), 2)

                    ' Narrows the view to rows for this office, client and prefix. NaibuID is
                    ' numeric and left unquoted, while the other two values are quoted as strings.
                    YoteiDfn.RowFilter = "JimushoID = '" + UserContext.JimushoID _
                                                   + "' AND NaibuID = " + CStr(UserContext.Komonsaki.NaibuID) _
                                                   + " AND TodofukenCode = '" + beforeJimu + "'"

                    ' No stored or already-added row for this prefix means a new row is built;
                    ' otherwise the first matching row is updated.
                    If YoteiDfn.Count <= 0 Then

                        Dim newrow As DataRow
                        newrow = res.Tables("M_HtsYoteiDofuken").NewRow

                        ' The office number becomes the sort key, so the rebuilt table is ordered
                        ' by the office that produced each row.
                        newrow("sort") = NullReplace.NInt(drJigyo("JigyoshoNumber"))
                        newrow("delkbn") = "I"

                        newrow("JimushoID") = UserContext.JimushoID

                        newrow("NaibuID") = UserContext.Komonsaki.NaibuID

                        newrow("TodofukenCode") = beforeJimu
                        ' The prefecture name is taken from the office untrimmed, unlike the
                        ' address pieces below.
                        newrow("TodofukenName") = NullReplace.NStr(drJigyo("Todoufuken"))

                        ' Fields that cannot come from office data are set explicitly, with DBNull
                        ' for values and False for the Kbn flags, so every named column of the new
                        ' row has a defined value.
                        newrow("SeiriNumber") = DBNull.Value
                        newrow("JimushoNumber") = DBNull.Value
                        newrow("HojinNumber") = DBNull.Value
                        newrow("ShinokuKbn") = DBNull.Value
                        newrow("TeishutsuKenzeiName") = DBNull.Value
                        newrow("TeishutsuKenzeiNameKbn") = False

                        ' The branch address joins prefecture, municipality and street from this
                        ' office and is cut by Strings.MidB2 from position 1 with length 60. The
                        ' same value goes into the plain column and the JigyosyoRendo column of a
                        ' fresh row.
                        newrow("SheitenAddress") = Strings.MidB2(NullReplace.NStr(drJigyo("Todoufuken")).TrimEnd _
                                                    + NullReplace.NStr(drJigyo("Shichoson")).TrimEnd _
                                                    + NullReplace.NStr(drJigyo("Address")), 1, 60).Value

                        newrow("SheitenAddressJigyosyoRendo") = Strings.MidB2(NullReplace.NStr(drJigyo("Todoufuken")).TrimEnd _
                                                    + NullReplace.NStr(drJigyo("Shichoson")).TrimEnd _
                                                    + NullReplace.NStr(drJigyo("Address")), 1, 60).Value

                        ' The Kbn flags start False; the update branch below treats False as
                        ' permission to overwrite the address from office data.
                        newrow("ShitenAddressKbn") = False

                        ' The head-office address comes from the first office row (AnModify), so
                        ' it is identical in every prefecture row created here.
                        newrow("HontenAddress") = Strings.MidB2(AnModify, 1, 60).Value

                        newrow("HontenAddressJigyosyoRendo") = Strings.MidB2(AnModify, 1, 60).Value

                        newrow("HontenAddressKbn") = False

                        newrow("NozeichiTelKbn") = False
                        Dim TelParse() As String
                        ' The phone number is split on hyphens into up to three parts. For
                        ' example, "03-1234-5678" yields "03", "1234" and "5678" for the Shigai,
                        ' Shinai and Bango columns. "03-1234" leaves the third column DBNull, and
                        ' parts beyond three are ignored.
                        TelParse = NullReplace.NStr(drJigyo("Tel")).Split("-"c)
                        ' String.Split always returns at least one element, so this test always
                        ' passes. An empty phone yields one empty part, which is handed to
                        ' replaceDBNull.
                        If TelParse.Length > 0 Then
                            newrow("NozeichiTelShigaiRendo") = replaceDBNull(TelParse(0))
                        Else
                            newrow("NozeichiTelShigaiRendo") = DBNull.Value
                        End If
                        If TelParse.Length > 1 Then
                            newrow("NozeichiTelShinaiRendo") = replaceDBNull(TelParse(1))
                        Else
                            newrow("NozeichiTelShinaiRendo") = DBNull.Value
                        End If
                        If TelParse.Length > 2 Then
                            newrow("NozeichiTelBangoRendo") = replaceDBNull(TelParse(2))
                        Else
                            newrow("NozeichiTelBangoRendo") = DBNull.Value
                        End If

                        newrow("HojinNameKbn") = False
                        newrow("HojinFuriganaKbn") = False
                        newrow("DaihyoshaNameKbn") = False
                        newrow("DaihyoshaFuriganaKbn") = False
                        newrow("KeiriSekininshaNameKbn") = False
                        newrow("KeiriSekininshaFuriganaKbn") = False
                        newrow("JigyoShumokuKbn") = False
                        newrow("JigyoZeigaku") = DBNull.Value
                        newrow("ZenTsukisu") = DBNull.Value
                        newrow("ShotokuWarigaku") = DBNull.Value
                        newrow("ShotokuWarigakuKbn") = False
                        newrow("FukakachiWarigaku") = DBNull.Value
                        newrow("FukakachiWarigakuKbn") = False
                        newrow("ShihonWarigaku") = DBNull.Value
                        newrow("ShihonWarigakuKbn") = False
                        newrow("ShunyuWarigaku") = DBNull.Value
                        newrow("ShunyuWarigakuKbn") = False
                        newrow("ZenJigyonendoChihozeiTokubetsu") = DBNull.Value

                        newrow("ChihoHojinzeiTokubetsuzeigaku") = DBNull.Value
                        newrow("ChihoHojinzeiTokubetsuzeigakuKbn") = False

                        newrow("YoteiShinkokuZeigaku") = DBNull.Value
                        newrow("ShuseiJigyozeigaku") = DBNull.Value
                        newrow("NoufuJigyozeigaku") = DBNull.Value
                        newrow("ZennenShotokuTotal") = DBNull.Value
                        newrow("ShotokuKingakuKazei") = DBNull.Value
                        newrow("ShotokuKingakuZeigaku") = DBNull.Value
                        newrow("ZennenShotokuUnder400Kazei") = DBNull.Value
                        newrow("ZennenShotokuUnder400ZeiRitsu") = DBNull.Value
                        newrow("ZennenShotokuUnder400Zeigaku") = DBNull.Value
                        newrow("ZennenShotoku400To800Kazei") = DBNull.Value
                        newrow("ZennenShotoku400To800ZeiRitsu") = DBNull.Value
                        newrow("ZennenShotoku400To800Zeigaku") = DBNull.Value
                        newrow("ZennenShotokuOver400Kazei") = DBNull.Value
                        newrow("ZennenShotokuOver400ZeiRitsu") = DBNull.Value
                        newrow("ZennenShotokuOver400Zeigaku") = DBNull.Value
                        newrow("ZennenShotokuTotalazei") = DBNull.Value
                        newrow("ZennenShotokuTotalZeigaku") = DBNull.Value
                        newrow("ZennenShotokuKeigenZeiritsuKazei") = DBNull.Value
                        newrow("ZennenShotokuKeigenZeiritsuZeiRitsu") = DBNull.Value
                        newrow("ZennenShotokuKeigenZeiritsuZeigaku") = DBNull.Value
                        newrow("ZennenFukakachiwariTotal") = DBNull.Value
                        newrow("ZennenFukakachiwariKazei") = DBNull.Value
                        newrow("ZennenFukakachiwariZeiritsu") = DBNull.Value
                        newrow("ZennenFukakachiwariZeigaku") = DBNull.Value
                        newrow("ZennenShihonwariTotal") = DBNull.Value
                        newrow("ZennenShihonwariKazei") = DBNull.Value
                        newrow("ZennenShihonwariZeiritsu") = DBNull.Value
                        newrow("ZennenShihonwariZeigaku") = DBNull.Value
                        newrow("ZennenShunyuwariTotal") = DBNull.Value
                        newrow("ZennenShunyuwariKazei") = DBNull.Value
                        newrow("ZennenShunyuwariZeiritsu") = DBNull.Value
                        newrow("ZennenShunyuwariZeigaku") = DBNull.Value
                        newrow("ZennenTotalJigyozei") = DBNull.Value
                        newrow("ZennenKasouKeiri") = DBNull.Value
                        newrow("ZennenSozeiJoyaku") = DBNull.Value
                        newrow("ZennenNofuJigyozei") = DBNull.Value
                        newrow("ZennenNofuJigyozeiShotoku") = DBNull.Value
                        newrow("ZennenNofuJigyozeiFukakachi") = DBNull.Value
                        newrow("ZennenNofuJigyozeiShihon") = DBNull.Value
                        newrow("ZennenNofuJigyozeiShunyu") = DBNull.Value
                        newrow("TominzeiZennenHojinwari") = DBNull.Value
                        newrow("TominzeiYoteiShinkoku") = DBNull.Value
                        newrow("TominzeiYoteiShinkokuKbn") = False
                        newrow("TominzeiShuseiToukiHojinzei") = DBNull.Value
                        newrow("TominzeiNoufuHojinzei") = DBNull.Value
                        newrow("TominzeiKintowariTsukisu") = DBNull.Value
                        newrow("TominzeiKintowariCalc") = DBNull.Value
                        newrow("TominzeiKintowariCalcKbn") = False
                        newrow("TominzeiKintowariKingaku") = DBNull.Value
                        newrow("TominzeiNoufuGaku") = DBNull.Value
                        newrow("ZennenMeisaiHojinzeiKobetu") = DBNull.Value
                        newrow("ZennenMeisaiHojinzeiKobetuKakko") = DBNull.Value
                        newrow("ZennenMeisaiHojinzeiWarigaku") = DBNull.Value
                        newrow("ZennenMeisaiForeignShotokuKojoGaku") = DBNull.Value
                        newrow("ZennenMeisaiGaikokuHojinKojo") = DBNull.Value
                        newrow("ZennenMeisaiKasouKeiri") = DBNull.Value
                        newrow("ZennenMeisaiSozeiJoyaku") = DBNull.Value
                        newrow("ZennenMeisaiNoufuHojinzei") = DBNull.Value
                        newrow("ZennenMeisaiNoufuHojinzeiKbn") = False
                        newrow("ZennenMeisaiLeaseHojinzei") = DBNull.Value
                        newrow("ZennenMeisaiSashihikiHojinzeigaku") = DBNull.Value
                        newrow("ShotokuwariKazei") = DBNull.Value
                        newrow("ShotokuwariZeiritsu") = DBNull.Value
                        newrow("ShotokuwariZeigaku") = DBNull.Value
                        newrow("ShunyuwariKazei") = DBNull.Value
                        newrow("ShunyuwariZeiritsu") = DBNull.Value
                        newrow("ShunyuwariZeigaku") = DBNull.Value
                        newrow("TotalChihoHojin") = DBNull.Value
                        newrow("KasokeiriKojogaku") = DBNull.Value
                        newrow("SozeiKojogaku") = DBNull.Value
                        newrow("NofuChihoHojin") = DBNull.Value
                        newrow("ZennendoFrom") = DBNull.Value
                        newrow("ZennendoTo") = DBNull.Value
                        newrow("Ho15no4Zeigaku") = DBNull.Value
                        newrow("Bikou") = DBNull.Value
                        newrow("HtsJimushoNameKbn") = False
                        newrow("KanyoZeirishiName") = DBNull.Value
                        newrow("KanyoZeirishiNameKbn") = False
                        newrow("KanyoZeirishiTelKbn") = False
                        newrow("NofuTodofukenNumber") = beforeJimu
                        newrow("NofuKozaNumber") = DBNull.Value
                        newrow("NofuKanyusha") = DBNull.Value
                        newrow("NofuShoriJiko") = DBNull.Value
                        newrow("NofuKanriNumberKbn") = False
                        newrow("NofudofuHojinzei") = DBNull.Value
                        newrow("NofudofuHojinzeiKbn") = False
                        newrow("NofudofuKintowari") = DBNull.Value
                        newrow("NofudofuKintowariKbn") = False
                        newrow("NofudofuEntaikin") = DBNull.Value
                        newrow("NofudofuTotal") = DBNull.Value
                        newrow("NofuJigyoShotokuwari") = DBNull.Value
                        newrow("NofuJigyoShotokuwariKbn") = False
                        newrow("NofuJigyoFukakatiwari") = DBNull.Value
                        newrow("NofuJigyoFukakatiwariKbn") = False
                        newrow("NofuJigyoShihonwari") = DBNull.Value
                        newrow("NofuJigyoShihonwariKbn") = False
                        newrow("NofuJigyoShunyuwari") = DBNull.Value
                        newrow("NofuJigyoShunyuwariKbn") = False
                        newrow("NofuJigyoChihohojintokubetsu") = DBNull.Value
                        newrow("NofuJigyoChihohojintokubetsuKbn") = False
                        newrow("NofuJigyoChihohojintokubetsuTotal") = DBNull.Value
                        newrow("NofuJigyoEntaikin") = DBNull.Value
                        newrow("NofuJigyoKashoshinkokuKasan") = DBNull.Value
                        newrow("NofuJigyoFushinkokuKasan") = DBNull.Value
                        newrow("NofuJigyoJukasan") = DBNull.Value
                        newrow("NofuJigyoTotal") = DBNull.Value
                        newrow("Total") = DBNull.Value
                        newrow("KazeiJimusho") = DBNull.Value
                        'H26/06/01 追加
                        newrow("NofuBankName") = DBNull.Value

                        'H26/06/01 追加
                        newrow("NofuShitenName") = DBNull.Value

                        'H26/06/09 追加
                        newrow("NofuTorimatomeZipCode") = DBNull.Value

                        newrow("NofuTorimatome") = DBNull.Value

                        'Ver11.2.4 H25/08/07
                        res.Tables("M_HtsYoteiDofuken").Rows.Add(newrow)

                    Else

                        ' Setting sort and delkbn on the existing row lets it survive the final
                        ' filter. The sort key is taken from whichever office reached it last.
                        YoteiDfn(0)("sort") = NullReplace.NInt(drJigyo("JigyoshoNumber"))
                        YoteiDfn(0)("delkbn") = "U"

                        ' A True ShitenAddressKbn keeps the address already in the row; only when
                        ' it is False is the branch address refreshed from the office.
                        If NullReplace.NBool(YoteiDfn(0)("ShitenAddressKbn")) = False Then

                            'Ver11.2.4 H25/08/07
                            YoteiDfn(0)("SheitenAddress") = Strings.MidB2(NullReplace.NStr(drJigyo("Todoufuken")).TrimEnd _
                                + NullReplace.NStr(drJigyo("Shichoson")).TrimEnd _
                                + NullReplace.NStr(drJigyo("Address")), 1, 60).Value

                        End If


                        'Ver11.2.4 H25/08/07
                        YoteiDfn(0)("SheitenAddressJigyosyoRendo") = Strings.MidB2(NullReplace.NStr(drJigyo("Todoufuken")).TrimEnd _
                                                    + NullReplace.NStr(drJigyo("Shichoson")).TrimEnd _
                                                    + NullReplace.NStr(drJigyo("Address")), 1, 60).Value

                        ' Same rule as the branch address: a True HontenAddressKbn preserves the
                        ' current head-office address.
                        If NullReplace.NBool(YoteiDfn(0)("HontenAddressKbn")) = False Then
                            YoteiDfn(0)("HontenAddress") = Strings.MidB2(AnModify, 1, 60).Value
                        End If

                        ' The JigyosyoRendo copies of both addresses are refreshed regardless of
                        ' the flags, so they always mirror current office data even when the
                        ' displayed address is kept.
                        YoteiDfn(0)("HontenAddressJigyosyoRendo") = Strings.MidB2(AnModify, 1, 60).Value

                        Dim TelParse() As String
                        ' Phone parts are overwritten unconditionally and split the same way as
                        ' for a new row; NozeichiTelKbn is not consulted here.
                        TelParse = NullReplace.NStr(drJigyo("Tel")).Split("-"c)
                        If TelParse.Length > 0 Then
                            YoteiDfn(0)("NozeichiTelShigaiRendo") = replaceDBNull(TelParse(0))
                        Else
                            YoteiDfn(0)("NozeichiTelShigaiRendo") = DBNull.Value
                        End If
                        If TelParse.Length > 1 Then
                            YoteiDfn(0)("NozeichiTelShinaiRendo") = replaceDBNull(TelParse(1))
                        Else
                            YoteiDfn(0)("NozeichiTelShinaiRendo") = DBNull.Value
                        End If
                        If TelParse.Length > 2 Then
                            YoteiDfn(0)("NozeichiTelBangoRendo") = replaceDBNull(TelParse(2))
                        Else
                            YoteiDfn(0)("NozeichiTelBangoRendo") = DBNull.Value
                        End If

                        ' Assignments through the DataRowView open an edit on the row; EndEdit
                        ' commits them to the underlying row before the filter is changed for the
                        ' next office or the final pass.
                        YoteiDfn(0).EndEdit()

                    End If

                End If

            Next

            ' IsNull replaces a null delkbn with placeholder text so the comparison excludes it.
            ' Only rows marked "I" or "U" remain, and stored rows for prefectures with no main
            ' office drop out of the rebuilt table.
            YoteiDfn.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' Ascending by office number; the order of rows with equal sort values is not set
            ' here.
            YoteiDfn.Sort = "sort"

            Dim dr As DataRow
            Dim dt As DataRowView

            ' Rows.Clear removes the original rows outright rather than marking them Deleted.
            ' Afterwards the table holds only the rebuilt rows, each in the Added state.
            ds.Tables("M_HtsYoteiDofuken").Rows.Clear()

            For Each dt In YoteiDfn
                dr = ds.Tables("M_HtsYoteiDofuken").NewRow
                ' makeRowFromViewRow receives the original table's columns, which do not include
                ' sort or delkbn.
                dr = makeRowFromViewRow(dr, ds.Tables("M_HtsYoteiDofuken").Columns, dt)
                ds.Tables("M_HtsYoteiDofuken").Rows.Add(dr)
            Next

            ' The same ds passed in is returned; M_HtsJigyoshoInfo is read but not changed.
            Return ds

        End Function
    End Class
End Namespace

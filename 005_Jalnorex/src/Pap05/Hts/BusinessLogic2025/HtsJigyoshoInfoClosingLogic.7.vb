' Rebuilds the detail table M_HtsC20Meisai and its per-municipality child table
' M_HtsC20JigyoshoMeisai from the office list in M_HtsJigyoshoInfo, then runs JigyoshoInfoInyo
' once for each rebuilt row. Both tables are first copied into a working DataSet and given extra
' sort and delkbn columns. Rows touched during a pass get delkbn "I" (created) or "U" (updated),
' and only those rows survive when the table in ds is cleared and refilled in sort order. The
' parent pass must run first, because the child pass walks the rebuilt parent rows and numbers its
' sort keys in their order. The DataSet passed in is changed in place and also returned.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports Jalnorex.Pap05.Hts.DataAccess2025.PaymentResult

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' [HtsJigyoshoInfoClosingLogic] ビジネスロジッククラス
    ''' </summary>
    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Expects ds to hold M_HtsC20Meisai, M_HtsC20JigyoshoMeisai, M_HtsJigyoshoInfo and
        ''' M_HtsFukinitsuTaishoInfo. It also needs a first row in M_HtsBasicInfo whenever a new
        ''' parent row is created while a Tanitsu setting exists. UserContext supplies the JimushoID
        ''' and Komonsaki.NaibuID that scope every row lookup.
        ''' </summary>
        Private Function remakeM_HtsC20Meisai(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            '貼付帳票関連のデータを再生成する

            Dim Strwk2 As String
            ' Holds the municipality code of the office group currently being merged into one
            ' M_HtsC20Meisai row.
            Dim currentShichosonCode As String

            ' Edits are made on copies in wkds, so the extra sort and delkbn columns never reach
            ' the tables in ds; Merge brings the table's schema and rows into the new DataSet.
            Dim wkds As DataSet = New DataSet()
            wkds.Merge(ds.Tables("M_HtsC20Meisai"))
            ' sort carries the output order and delkbn marks the rows touched in this run; rows
            ' whose delkbn is still null at the end are discarded.
            wkds.Tables("M_HtsC20Meisai").Columns.Add("sort", GetType(Integer))
            wkds.Tables("M_HtsC20Meisai").Columns.Add("delkbn", GetType(String))
            ' The default view doubles as a lookup: its RowFilter is reset for each new
            ' municipality code, after which dv(0) is the matched row.
            Dim dv As DataView = wkds.Tables("M_HtsC20Meisai").DefaultView

            '本店所在地を主たる事業所の所在地として取得
            Strwk2 = ""
            ' The head office address is taken only from the first office row and only when its
            ' Shurui is "0"; otherwise Strwk2 stays as initialised.
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 Then
                If NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shurui")) = "0" Then
                    Strwk2 = NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Todoufuken")).TrimEnd & NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shichoson")).TrimEnd & NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Address"))
                End If
            End If

            ' Sentinel value, so the first office row never counts as a continuation of a previous
            ' group.
            currentShichosonCode = "DummyString"

            ' Counts offices within the current group: 1 for the group's first office, 2 for the
            ' second, and so on.
            Dim idx As Integer = 1
            ' Rows with the same code are merged only while they are adjacent. A code that
            ' reappears after a different code goes through the else branch again and overwrites
            ' the first-office columns of the row it finds.
            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows
                ' Continuation branch. The view is still filtered to this code from the group's
                ' first row, so dv(0) is that group's Meisai row. currentShichosonCode only ever
                ' takes codes not starting with "131", so this branch never sees such codes.
                If NStr(dr("ShichosonCode")) = currentShichosonCode Then
                    idx = idx + 1
                    ' For a group of four offices with codes A, A, A, A: the second office fills
                    ' slot 2 by name, the third turns slot 2 into "その他", and the fourth changes
                    ' only the totals.
                    If idx = 2 Then
                        ' When a Kbn flag is True, the display column is left as stored, while its
                        ' JigyosyoRendo twin is always overwritten.
                        If NBool(dv(0).Item("JigyoshoName2Kbn")) = False Then
                            dv(0).Item("JigyoshoName2") = NStr(dr("JigyoshoName"))
                        End If
                        If NBool(dv(0).Item("JigyoshoAddress2Kbn")) = False Then
                            dv(0).Item("JigyoshoAddress2") = NStr(dr("Address"))
                        End If
                        dv(0).Item("JigyoshoName2JigyosyoRendo") = NStr(dr("JigyoshoName"))
                        dv(0).Item("JigyoshoAddress2JigyosyoRendo") = NStr(dr("Address"))
                    ElseIf idx = 3 Then
                        If NBool(dv(0).Item("JigyoshoName2Kbn")) = False Then
                            dv(0).Item("JigyoshoName2") = "その他"
                        End If
                        If NBool(dv(0).Item("JigyoshoAddress2Kbn")) = False Then
                            dv(0).Item("JigyoshoAddress2") = DBNull.Value
                        End If
                        dv(0).Item("JigyoshoName2JigyosyoRendo") = "その他"
                        dv(0).Item("JigyoshoAddress2JigyosyoRendo") = DBNull.Value
                    End If
                    ' The slot 2 counts add up every office after the first. If offices 2 to 4
                    ' have Juminzei 3, 2 and 5, then 10 is added onto the value set when the
                    ' group's first row was handled.
                    dv(0).Item("JigyoshoShichosonJugyo2") = NDec(dv(0).Item("JigyoshoShichosonJugyo2")) + NDec(dr("Juminzei"))
                    dv(0).Item("JigyoshoKintowariJugyo2") = NDec(dv(0).Item("JigyoshoKintowariJugyo2")) + NDec(dr("Jugyoshasu"))
                Else
                    ' Codes starting with "131" get no row at all, and any existing Meisai row for
                    ' such a code keeps a null delkbn and is dropped. They also leave
                    ' currentShichosonCode unchanged, so a following row with the previous group's
                    ' code still joins that group.
                    If Left(NStr(dr("ShichosonCode")), 3) <> "131" Then
                        ' A new group starts here, so the office counter goes back to 1.
                        currentShichosonCode = NStr(dr("ShichosonCode"))
                        idx = 1
                        ' The lookup is scoped to the user's JimushoID and the client's NaibuID.
                        ' NaibuID is compared as a number; the two codes are compared as quoted
                        ' strings.
                        dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'" & " AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND ShikuchosonCode = '" & currentShichosonCode & "'"
                        ' No stored row for this municipality, so a new one is built with defaults
                        ' and marked "I".
                        If dv.Count <= 0 Then
                            Dim wkdr As DataRow = wkds.Tables("M_HtsC20Meisai").NewRow
                            ' sort comes from JigyoshoNumber, so the final order follows the
                            ' office number of each group's first office.
                            wkdr("sort") = NInt(dr("JigyoshoNumber"))
                            wkdr("delkbn") = "I"
                            wkdr("JimushoID") = UserContext.JimushoID
                            wkdr("NaibuID") = UserContext.Komonsaki.NaibuID
                            wkdr("ShikuchosonCode") = currentShichosonCode
                            wkdr("TodofukenName") = NStr(dr("Todoufuken"))
                            wkdr("ShichosonName") = NStr(dr("Shichoson"))
                            wkdr("SeiriNumber") = DBNull.Value
                            wkdr("JimushoCode") = DBNull.Value
                            wkdr("HojinNumber") = DBNull.Value
                            wkdr("ShinkokuKbn") = DBNull.Value
                            wkdr("TeishutsusakiName") = DBNull.Value
                            wkdr("TeishutsusakiNameKbn") = False
                            ' The branch address joins the office's prefecture and municipality
                            ' (each with trailing spaces trimmed) and its address, then cuts the
                            ' result with Strings.MidB2 from position 1 with length 48. The same
                            ' value goes to the JigyosyoRendo twin.
                            wkdr("ShitenAddress") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd & NStr(dr("Shichoson")).TrimEnd & NStr(dr("Address")), 1, 48).Value
                            wkdr("ShitenAddressJigyosyoRendo") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd & NStr(dr("Shichoson")).TrimEnd & NStr(dr("Address")), 1, 48).Value
                            wkdr("ShitenAddressKbn") = False
                            ' The head office address is cut the same way from the string built
                            ' before the loop.
                            wkdr("HontenAddress") = Strings.MidB2(Strwk2, 1, 48).Value
                            wkdr("HontenAddressJigyosyoRendo") = Strings.MidB2(Strwk2, 1, 48).Value
                            wkdr("HontenAddressKbn") = False
                            wkdr("NozeichiTelKbn") = False
                            ' The phone number is split on hyphens: "03-1234-5678" gives three
                            ' parts for the three phone columns. With fewer hyphens, the later
                            ' columns get DBNull, and parts past the third are ignored.
                            Dim wkTEL() As String = NStr(dr("Tel")).Split(Chr(45))
                            If wkTEL.Length > 0 Then
                                wkdr("NozeichiTelShigaiRendo") = replaceDBNull(wkTEL(0))
                            Else
                                wkdr("NozeichiTelShigaiRendo") = DBNull.Value
                            End If
                            If wkTEL.Length > 1 Then
                                wkdr("NozeichiTelShinaiRendo") = replaceDBNull(wkTEL(1))
                            Else
                                wkdr("NozeichiTelShinaiRendo") = DBNull.Value
                            End If
                            If wkTEL.Length > 2 Then
                                wkdr("NozeichiTelBangoRendo") = replaceDBNull(wkTEL(2))
                            Else
                                wkdr("NozeichiTelBangoRendo") = DBNull.Value
                            End If
                            wkdr("HojinName") = DBNull.Value
                            wkdr("HojinNameKbn") = False
                            wkdr("HojinFurigana") = DBNull.Value
                            wkdr("HojinFuriganaKbn") = False
                            wkdr("DaihyoshaName") = DBNull.Value
                            wkdr("DaihyoshaNameKbn") = False
                            wkdr("DaihyoshaFurigana") = DBNull.Value
                            wkdr("DaihyoshaFuriganaKbn") = False
                            wkdr("KeiriSekininshaName") = DBNull.Value
                            wkdr("KeiriSekininshaNameKbn") = False
                            wkdr("KeiriSekininshaFurigana") = DBNull.Value
                            wkdr("KeiriSekininshaFuriganaKbn") = False
                            wkdr("JigyoShumoku") = DBNull.Value
                            wkdr("JigyoShumokuKbn") = False
                            wkdr("KazeiStandardHojinZei") = DBNull.Value
                            wkdr("KazeiStandardHojinZeiritsu") = DBNull.Value
                            wkdr("KazeiStandardHojinZeiritsuKbn") = False
                            wkdr("KazeiStandardHojinZeiwariGaku") = DBNull.Value
                            wkdr("KazeiStandardHojinZeiMulti") = DBNull.Value
                            wkdr("KazeiStandardHojinZeiritsuMulti") = DBNull.Value
                            wkdr("KazeiStandardHojinZeiritsuMultiKbn") = False
                            wkdr("KazeiStandardHojinZeiwariGakuMulti") = DBNull.Value
                            wkdr("KazeiStandardHojinZeiwariGakuMultiKbn") = False
                            wkdr("ForeignShotokuKojoGaku") = DBNull.Value
                            wkdr("ForeignHojinKojoGaku") = DBNull.Value
                            wkdr("KasoKeiriHojinZeiwariKojoGaku") = DBNull.Value
                            wkdr("SashihikiHojinZeiwariGaku") = DBNull.Value
                            wkdr("KakuteiToukiHojinZeiwariGakuUchi") = DBNull.Value
                            wkdr("KakuteiToukiHojinZeiwariGaku") = DBNull.Value
                            wkdr("SozeiJoyakuHojinKojoGaku") = DBNull.Value
                            wkdr("NofuHojinZeiwariGaku") = DBNull.Value
                            wkdr("KintoJimushoShoyuTsuki") = DBNull.Value
                            wkdr("KintoGaku") = DBNull.Value
                            wkdr("KintoGakuKbn") = False
                            wkdr("KintoTsukiwariGaku") = DBNull.Value
                            wkdr("KintoTsukiwariGakuKbn") = False
                            wkdr("KintoKakuteiToukiHojinZeiwariGakuUchi") = DBNull.Value
                            wkdr("KintoKakuteiToukiHojinZeiwariGaku") = DBNull.Value
                            wkdr("KintoNofuHojinZeiwariGaku") = DBNull.Value
                            wkdr("NofuShichosonZei") = DBNull.Value
                            wkdr("NofuShichosonMikomiZei") = DBNull.Value
                            wkdr("SashihikiiShichosonZei") = DBNull.Value
                            ' The group's first office fills slot 1, and its Juminzei and
                            ' Jugyoshasu become the slot 1 counts.
                            wkdr("JigyoshoName1") = NStr(dr("JigyoshoName"))
                            wkdr("JigyoshoName1JigyosyoRendo") = NStr(dr("JigyoshoName"))
                            wkdr("JigyoshoName1Kbn") = False
                            wkdr("JigyoshoAddress1") = NStr(dr("Address"))
                            wkdr("JigyoshoAddress1JigyosyoRendo") = NStr(dr("Address"))
                            wkdr("JigyoshoAddress1Kbn") = False
                            wkdr("JigyoshoShichosonJugyo1") = NDec(dr("Juminzei"))
                            wkdr("JigyoshoKintowariJugyo1") = NDec(dr("Jugyoshasu"))
                            ' Slot 2 starts empty and is filled only by later rows with the same
                            ' code.
                            wkdr("JigyoshoName2") = DBNull.Value
                            wkdr("JigyoshoName2JigyosyoRendo") = DBNull.Value
                            wkdr("JigyoshoName2Kbn") = False
                            wkdr("JigyoshoAddress2") = DBNull.Value
                            wkdr("JigyoshoAddress2JigyosyoRendo") = DBNull.Value
                            wkdr("JigyoshoAddress2Kbn") = False
                            wkdr("JigyoshoShichosonJugyo2") = DBNull.Value
                            wkdr("JigyoshoKintowariJugyo2") = DBNull.Value
                            wkdr("AllJugyoTotal") = DBNull.Value
                            wkdr("ShichosonJugyoTotal") = DBNull.Value
                            wkdr("KintowariJugyoTotal") = DBNull.Value
                            wkdr("YokukiChukanShinkokuYouhi") = False
                            wkdr("YokukiChukanShinkokuYouhiKbn") = False
                            wkdr("KampuKinyuBankName") = DBNull.Value
                            wkdr("KampuKinyuBankNameKbn") = False
                            wkdr("KampuKinyuShitenName") = DBNull.Value
                            wkdr("KampuKinyuShitenNameKbn") = False
                            wkdr("KampuKinyuYokinName") = DBNull.Value
                            wkdr("KampuKinyuYokinNameKbn") = False
                            wkdr("KampuKinyuKozaNumber") = DBNull.Value
                            wkdr("KampuKinyuKozaNumberKbn") = False
                            wkdr("KampuSeikyuZei") = DBNull.Value
                            wkdr("ChoshuYuyoZei") = DBNull.Value
                            wkdr("KanyoZeirishiName") = DBNull.Value
                            wkdr("KanyoZeirishiNameKbn") = False
                            ' InyoShurui is "0" only when Shurui is "0"; any other value,
                            ' including an empty one, gives "1".
                            If NStr(dr("Shurui")) = "0" Then
                                wkdr("InyoShurui") = "0"
                            Else
                                wkdr("InyoShurui") = "1"
                            End If
                            wkdr("NofuKozaNumber") = DBNull.Value
                            wkdr("NofuKanyusya") = DBNull.Value
                            wkdr("NofuSyoriJiko") = DBNull.Value
                            wkdr("NofuHojinzei") = DBNull.Value
                            wkdr("NofuHojinzeiKbn") = False
                            wkdr("NofuKintowari") = DBNull.Value
                            wkdr("NofuKintowariKbn") = False
                            wkdr("NofuChienkin") = DBNull.Value
                            wkdr("NofuMei") = DBNull.Value
                            wkdr("NofuKoban") = DBNull.Value
                            wkdr("NofuKingaku") = DBNull.Value
                            wkdr("NofuTotal") = DBNull.Value
                            wkdr("NofuBankName") = DBNull.Value
                            wkdr("NofuShitenName") = DBNull.Value
                            wkdr("NofuTorimatomeZipCode") = DBNull.Value
                            wkdr("NofuTorimatome") = DBNull.Value
                            wkdr("NofuShikuchosonCode") = DBNull.Value
                            wkdr("NofuShikuchosonCodeKbn") = False
                            wkdr("NofuShichosonName") = DBNull.Value
                            wkdr("NofuShichosonNameKbn") = False
                            ' The row goes into the working table only; ds receives it when the
                            ' table is rebuilt below.
                            wkds.Tables("M_HtsC20Meisai").Rows.Add(wkdr)

                            ' Checked only when a new parent row is inserted. Each FukinitsuHouhou
                            ' is bit-tested against the Tanitsu flag, and a single matching row is
                            ' enough. This branch needs M_HtsBasicInfo to have a first row.
                            If ds.Tables("M_HtsFukinitsuTaishoInfo").AsEnumerable().Any(Function(f) (CInt(f.Item("FukinitsuHouhou")) And CInt(FukinitsuCheckValue.Tanitsu)) <> 0) Then
                                '不均一理由を定型でセットした場合は、印刷対象業務の事業所に不均一番号はセットしない
                                ds.Tables("M_HtsBasicInfo").Rows(0).Item("FukinitsuMessageFlg") = False
                            End If
                        Else
                            ' Only dv(0) is marked "U", so any further stored rows matching the
                            ' same filter keep a null delkbn and are dropped.
                            dv(0).Item("sort") = NInt(dr("JigyoshoNumber"))
                            dv(0).Item("delkbn") = "U"
                            dv(0).Item("ShichosonName") = NStr(dr("Shichoson"))
                            ' A True ShitenAddressKbn or HontenAddressKbn keeps the stored
                            ' address, while the JigyosyoRendo copies below are always refreshed
                            ' from the office data.
                            If NBool(dv(0).Item("ShitenAddressKbn")) = False Then
                                dv(0).Item("ShitenAddress") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd & NStr(dr("Shichoson")).TrimEnd & NStr(dr("Address")), 1, 48).Value
                            End If
                            If NBool(dv(0).Item("HontenAddressKbn")) = False Then
                                dv(0).Item("HontenAddress") = Strings.MidB2(Strwk2, 1, 48).Value
                            End If

                            dv(0).Item("ShitenAddressJigyosyoRendo") = Strings.MidB2(NStr(dr("Todoufuken")).TrimEnd & NStr(dr("Shichoson")).TrimEnd & NStr(dr("Address")), 1, 48).Value
                            dv(0).Item("HontenAddressJigyosyoRendo") = Strings.MidB2(Strwk2, 1, 48).Value

                            Dim wkTEL() As String = NStr(dr("Tel")).Split(Chr(45))
                            If wkTEL.Length > 0 Then
                                dv(0).Item("NozeichiTelShigaiRendo") = replaceDBNull(wkTEL(0))
                            Else
                                dv(0).Item("NozeichiTelShigaiRendo") = DBNull.Value
                            End If
                            If wkTEL.Length > 1 Then
                                dv(0).Item("NozeichiTelShinaiRendo") = replaceDBNull(wkTEL(1))
                            Else
                                dv(0).Item("NozeichiTelShinaiRendo") = DBNull.Value
                            End If
                            If wkTEL.Length > 2 Then
                                dv(0).Item("NozeichiTelBangoRendo") = replaceDBNull(wkTEL(2))
                            Else
                                dv(0).Item("NozeichiTelBangoRendo") = DBNull.Value
                            End If

                            If NStr(dr("Shurui")) = "0" Then
                                dv(0).Item("InyoShurui") = "0"
                            Else
                                dv(0).Item("InyoShurui") = "1"
                            End If

                            ' Slot 1 is refilled from this office. Name and address respect their
                            ' Kbn flags, but the two counts are overwritten unconditionally.
                            If NBool(dv(0).Item("JigyoshoName1Kbn")) = False Then
                                dv(0).Item("JigyoshoName1") = NStr(dr("JigyoshoName"))
                            End If
                            If NBool(dv(0).Item("JigyoshoAddress1Kbn")) = False Then
                                dv(0).Item("JigyoshoAddress1") = NStr(dr("Address"))
                            End If
                            dv(0).Item("JigyoshoName1JigyosyoRendo") = NStr(dr("JigyoshoName"))
                            dv(0).Item("JigyoshoAddress1JigyosyoRendo") = NStr(dr("Address"))

                            dv(0).Item("JigyoshoShichosonJugyo1") = NDec(dr("Juminzei"))
                            dv(0).Item("JigyoshoKintowariJugyo1") = NDec(dr("Jugyoshasu"))
                            ' Slot 2 and its counts are cleared, so later rows with the same code
                            ' rebuild them from scratch instead of adding onto totals left from an
                            ' earlier run.
                            If NBool(dv(0).Item("JigyoshoName2Kbn")) = False Then
                                dv(0).Item("JigyoshoName2") = DBNull.Value
                            End If
                            If NBool(dv(0).Item("JigyoshoAddress2Kbn")) = False Then
                                dv(0).Item("JigyoshoAddress2") = DBNull.Value
                            End If
                            dv(0).Item("JigyoshoName2JigyosyoRendo") = DBNull.Value
                            dv(0).Item("JigyoshoAddress2JigyosyoRendo") = DBNull.Value
                            dv(0).Item("JigyoshoShichosonJugyo2") = DBNull.Value
                            dv(0).Item("JigyoshoKintowariJugyo2") = DBNull.Value

                            ' Commits the edits made through the view row before the filter is
                            ' changed for the next group.
                            dv(0).EndEdit()
                        End If
                    End If
                End If
            Next

            '不要データの削除 sortのふり方によりソートする
            dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' After the filter keeps only rows marked "I" or "U", the view is ordered by the sort
            ' key taken from JigyoshoNumber.
            dv.Sort = "sort"
            'dsに再格納
            ds.Tables("M_HtsC20Meisai").Rows.Clear()
            ' Each surviving view row is copied into a fresh row of the ds table through
            ' makeRowFromViewRow, given the ds column set, which has no sort or delkbn column.
            For Each tmpdrv As DataRowView In dv
                Dim tmpdr As DataRow = ds.Tables("M_HtsC20Meisai").NewRow
                tmpdr = makeRowFromViewRow(tmpdr, ds.Tables("M_HtsC20Meisai").Columns, tmpdrv)
                ds.Tables("M_HtsC20Meisai").Rows.Add(tmpdr)
            Next

            ' The child table is merged into the same working DataSet and given the same two
            ' bookkeeping columns.
            wkds.Merge(ds.Tables("M_HtsC20JigyoshoMeisai"))
            wkds.Tables("M_HtsC20JigyoshoMeisai").Columns.Add("sort", GetType(Integer))
            wkds.Tables("M_HtsC20JigyoshoMeisai").Columns.Add("delkbn", GetType(String))
            dv = wkds.Tables("M_HtsC20JigyoshoMeisai").DefaultView

            ' One counter runs across all parents, so child order follows parent order. If the
            ' first parent gets eight new rows, they take 1 to 8, and the next parent's three
            ' stored rows take 9 to 11.
            Dim sortkey As Integer = 1
            For Each dr As DataRow In ds.Tables("M_HtsC20Meisai").Rows
                'M_HtsC20Meisaiのレコードごとにループし、M_HtsC20JigyoshoMeisaiを初期データ作成する
                Dim wkShichosonCode As String = NStr(dr("ShikuchosonCode"))
                ' Children are looked up per rebuilt parent. Sorting by MeisaiID keeps their
                ' stored order, and because the view is not sorted by sort, renumbering does not
                ' reorder rows during the loop.
                dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'" & " AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND ShikuchosonCode = '" & wkShichosonCode & "'"
                dv.Sort = "MeisaiID"

                ' A parent with no children gets fresh rows with MeisaiID 0 to 7, all marked "I".
                If dv.Count <= 0 Then
                    '事業休止選択欄数分レコードを作成する
                    For i As Integer = 0 To 7
                        '事業所
                        Dim wkdr As DataRow = wkds.Tables("M_HtsC20JigyoshoMeisai").NewRow
                        wkdr("sort") = sortkey
                        wkdr("delkbn") = "I"
                        ' The key columns are copied from the parent row, so the children match it
                        ' under the same filter later.
                        wkdr("JimushoID") = NStr(dr("JimushoID"))
                        wkdr("NaibuID") = NInt(dr("NaibuID"))
                        wkdr("ShikuchosonCode") = NStr(dr("ShikuchosonCode"))
                        wkdr("MeisaiID") = i
                        wkdr("KuName") = DBNull.Value
                        wkdr("KuCode") = DBNull.Value
                        wkdr("Tsuki") = DBNull.Value
                        wkdr("Jugyosha") = DBNull.Value
                        wkdr("KintowariGaku") = DBNull.Value
                        wkdr("KintowariGakuKbn") = False
                        wkds.Tables("M_HtsC20JigyoshoMeisai").Rows.Add(wkdr)
                        sortkey = sortkey + 1
                    Next
                Else
                    'sortの再採番
                    For Each dr2 As DataRowView In dv
                        ' Stored children are renumbered in MeisaiID order and marked "U".
                        ' Children whose code no longer has a parent keep a null delkbn and are
                        ' dropped below.
                        dr2("sort") = sortkey
                        dr2("delkbn") = "U"
                        dv(0).EndEdit()
                        sortkey = sortkey + 1
                    Next
                End If
            Next

            '不要データの削除 sortのふり方によりソートする
            dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' The same cleanup as for the parent: only touched rows remain, in sort-key order.
            dv.Sort = "sort"
            'dsに再格納
            ds.Tables("M_HtsC20JigyoshoMeisai").Rows.Clear()
            ' Rebuilds the child table in ds from the filtered, sorted view, just as the parent
            ' table was rebuilt.
            For Each tmpdrv As DataRowView In dv
                Dim tmpdr As DataRow = ds.Tables("M_HtsC20JigyoshoMeisai").NewRow
                tmpdr = makeRowFromViewRow(tmpdr, ds.Tables("M_HtsC20JigyoshoMeisai").Columns, tmpdrv)
                ds.Tables("M_HtsC20JigyoshoMeisai").Rows.Add(tmpdr)
            Next

            ' This runs after both tables are rebuilt, so JigyoshoInfoInyo sees the final parent
            ' and child rows.
            Dim wkStrQuery As String = String.Empty
            For Each dr As DataRow In ds.Tables("M_HtsC20Meisai").Rows
                ' The filter selects offices whose ShichosonCode begins with the parent's code,
                ' whose Shurui is not "3" and whose ShuJigyoshoKbn is True. It is passed with the
                ' parent row, once per row.
                wkStrQuery = String.Format("Shurui <> '3' AND ShichosonCode Like '{0}%' AND ShuJigyoshoKbn = 'True'", dr("ShikuchosonCode"))
                JigyoshoInfoInyo(ds, dr, False, wkStrQuery)
            Next
            ' The same DataSet that was passed in, now holding the rebuilt tables.
            Return ds
        End Function

    End Class

End Namespace

' Computes automatic transfer amounts for up to 21 items and posts them as detail rows into the
' addition table M_HtsB04KasanMeisai or the deduction table M_HtsB04GenzanMeisai of the same
' DataSet. On each pass, a row of M_HtsBeppyoAutoTenki decides several things: whether the item is
' active, which source columns feed its amount, which detail table receives it and which amount
' columns are filled. Two Hashtables map generic column keys to each table's real column names, so
' one block of code can write to either table. Names posted during the call are remembered per
' table: the first posting of a name overwrites an earlier transferred row, and later postings add
' to it. After the loop, flagged rows whose name was not posted lose their transfer flag, and the
' DataSet is changed in place and returned.
Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsB04CalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Expects ds to hold M_HtsBeppyoAutoTenki with at least 21 rows in item order and both detail
    ''' tables. For each active item it also needs that item's source table, with at least one row
    ''' wherever Rows(0) is read. UserContext supplies JimushoID and Komonsaki.NaibuID for new rows.
    ''' </summary>
    Public Function CalcTenki(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        Dim dr As DataRow

        ' Holds the item number when the master row is active, or 0 so that no Case below matches
        ' and the amount stays 0.
        Dim tenkikbn As Integer = 0

        Dim drs As DataRow()

        'KasanMeisaiID,KasanMeisaiKbn,KasanMeisaiSogaku,KasanMeisaiRyuho,KasanMeisaiShagaiKbn,KasanMeisaiShagaiKingaku,KasanMeisaiTenkiKbn
        'GenzanMeisaiID,GenzanMeisaiKbn,GenzanMeisaiSogaku,GenzanMeisaiRyuho,GenzanMeisaiShagaiKbn,GenzanMeisaiShagaiKingaku,GenzanMeisaiTenkiKbn

        Dim param As Decimal = 0
        Dim moziretsu As String = ""

        ' KasanMeisaiテーブル用HashMap
        Dim HMK As New Hashtable
        ' Maps each generic key to a real column name of the addition table. HMG uses the same
        ' keys, so htk2.Item("MeisaiRyuho") resolves to whichever table the current item targets.
        HMK.Add("MeisaiID", "KasanMeisaiID")
        HMK.Add("MeisaiKbn", "KasanMeisaiKbn")
        HMK.Add("MeisaiSogaku", "KasanMeisaiSogaku")

        HMK.Add("MeisaiRyuho", "KasanMeisaiRyuho")
        HMK.Add("MeisaiShagaiKbn", "KasanMeisaiShagaiKbn")
        HMK.Add("MeisaiShagaiKingaku", "KasanMeisaiShagaiKingaku")
        HMK.Add("MeisaiTenkiKbn", "KasanMeisaiTenkiKbn")

        ' GenzanMeisaiテーブル用HashMap
        Dim HMG As New Hashtable
        HMG.Add("MeisaiID", "GenzanMeisaiID")
        HMG.Add("MeisaiKbn", "GenzanMeisaiKbn")
        HMG.Add("MeisaiSogaku", "GenzanMeisaiSogaku")

        HMG.Add("MeisaiRyuho", "GenzanMeisaiRyuho")
        HMG.Add("MeisaiShagaiKbn", "GenzanMeisaiShagaiKbn")
        HMG.Add("MeisaiShagaiKingaku", "GenzanMeisaiShagaiKingaku")

        HMG.Add("MeisaiTenkiKbn", "GenzanMeisaiTenkiKbn")


        ' Keyed by the detail table name chosen from ShotokuCalcKagenKbn, so a lookup into ht
        ' yields HMK or HMG.
        Dim ht As New Hashtable
        ht.Add("M_HtsB04KasanMeisai", HMK)
        ht.Add("M_HtsB04GenzanMeisai", HMG)

        ' Maps item number to master row index, so item n reads row n − 1. Entries 0, 22 and 23
        ' are never read because the loop runs from 1 to 21.
        Dim htavc(23) As Integer

        htavc(1) = 0
        htavc(2) = 1
        htavc(3) = 2
        htavc(4) = 3
        htavc(5) = 4
        htavc(6) = 5
        htavc(7) = 6
        htavc(8) = 7
        htavc(9) = 8
        htavc(10) = 9
        htavc(11) = 10
        htavc(12) = 11
        htavc(13) = 12
        htavc(14) = 13
        htavc(15) = 14
        htavc(16) = 15
        htavc(17) = 16
        htavc(18) = 17
        htavc(19) = 18
        htavc(20) = 19
        htavc(21) = 20

        ' Per-table sets of the ShotokuCalcName values posted during this call; only the keys
        ' matter, and the stored values are Nothing. They decide between overwriting and
        ' accumulating, stop a zero amount from clearing a row already posted in this call, and
        ' drive the flag reset after the loop.
        Dim KasanMeisaiList As New Hashtable
        Dim GenzanMeisaiList As New Hashtable

        ' Current item number, 1 to 21; it is also the Case value when the item is active.
        Dim ksikibetsu As Integer = 1

        Dim tableName As String
        Dim htable As Hashtable

        Dim newr As DataRow
        Dim htk2 As Hashtable

        Dim rvu As Boolean

        Dim TenkiDataView As DataView

        ' One pass per item, ending once item 21 is done. param starts at 0 on each pass, so an
        ' amount never carries over from the previous item.
        Do
            param = 0
            moziretsu = ""

            If htavc(ksikibetsu) >= 0 Then

                ' Item 1 reads row 0 and item 21 reads row 20, so a master table with fewer than
                ' 21 rows raises an index error.
                dr = ds.Tables("M_HtsBeppyoAutoTenki").Rows(htavc(ksikibetsu))


                '参考資料:マスタ設計書明細「別表2自動転計項目」参照
                '自動転計区分
                If Not Framework.Library.NullReplace.NBool(dr.Item("TenkiKbn")) Then
                    tenkikbn = 0
                Else
                    tenkikbn = ksikibetsu
                End If

                ' Items 4, 5, 8 and 9 have no Case. Even when active, their amount stays 0 and
                ' they only reach the clearing branch below.
                Select Case tenkikbn
                    Case 1
                        ' Sums only the positive values of the listed columns of the first
                        ' M_HtsB05x02 row; zero or negative entries add nothing. For example, 300,
                        ' −50 and 200 give 500.
                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanKaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanKaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanKaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanKaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanKaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanKaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Jigyo1KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Jigyo1KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Jigyo2KaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Jigyo2KaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("JigyoChukanKaribaraiKeiriNofu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("JigyoChukanKaribaraiKeiriNofu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuRishiKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuRishiKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuEntaiKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuEntaiKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuZeimoku1KaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuZeimoku1KaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuZeimoku2KaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherSannyuZeimoku2KaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuZeimoku1ZeiKaribaraiGaku")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuZeimoku1ZeiKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuZeimoku2ZeiKaribaraiGaku")) > 0 Then _
                            param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuZeimoku2ZeiKaribaraiGaku"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofuKampu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofuKampu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofuKampu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofuKampu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofuKampu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofuKampu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofuKampu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofuKampu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofuKampu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofuKampu"))

                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofuKampu")) > 0 Then _
                                    param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofuKampu"))

                    ' Unlike item 1, this adds both values whatever their sign.
                    Case 2
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB11x01").Rows(0)("KuriireLimitChokaTotal")) + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB11x01x02").Rows(0)("KuriireLimitChokaGaku"))


                    Case 3
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB11x02").Rows(0)("KuriireLimitChokaGaku"))

                    Case 6
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0)("KintoShokyakuChokaTotal"))


                    Case 7
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB16x06").Rows(0)("KintoTokiKurikoshiTotal"))


                    ' Sums the column over every row of M_HtsB16x08, so an empty table gives 0 and
                    ' no Rows(0) access happens.
                    Case 10
                        For Each dr2 As DataRow In ds.Tables("M_HtsB16x08").Rows
                            param = param + Framework.Library.NullReplace.NDec(dr2.Item("SonkinSannyuChokaGaku"))
                        Next

                    Case 11
                        For Each dr2 As DataRow In ds.Tables("M_HtsB16x08").Rows
                            param = param + Framework.Library.NullReplace.NDec(dr2.Item("TokiSonkinNinyoGaku"))
                        Next

                    Case 12
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0)("TokiSonkinSannyuGaku"))

                    Case 13
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0)("TokiEkikinSannyuGaku"))

                    Case 14
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0)("SonshitsuChoseiTokiSonkinSannyuGaku"))

                    Case 15
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB14x06").Rows(0)("RiekiChoseiTokiEkikinSannyuGaku"))

                    Case 16
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB10x08").Rows(0)("ShahoSonkinGaku"))

                    Case 17
                        param = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsB10x08").Rows(0)("NogyoTokuKojoGaku"))

                    Case 18
                        For Each dr2 As DataRow In ds.Tables("M_HtsB16x10Meisai").Rows
                            param = param + Framework.Library.NullReplace.NDec(dr2.Item("SashihikiSonkinSanyuChokagaku"))
                        Next

                    Case 19
                        For Each dr2 As DataRow In ds.Tables("M_HtsB16x10Meisai").Rows
                            param = param + Framework.Library.NullReplace.NDec(dr2.Item("SonkinChokaNinyogaku"))
                        Next

                    ' Items 20 and 21 split one signed value. An amount of 500 goes to item 20 and
                    ' leaves item 21 at 0, while −300 leaves item 20 at 0 and gives item 21 an
                    ' amount of 300.
                    Case 20
                        If 0 <= Framework.Library.NullReplace.NDec(ds.Tables("M_HtsSaigaiEkikin").Rows(0)("EkikinSannyuGaku")) Then
                            param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsSaigaiEkikin").Rows(0)("EkikinSannyuGaku"))
                        End If


                    Case 21
                        ' EkikinSannyuGakuがマイナス表示であれば、符号を反対にする。
                        If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsSaigaiEkikin").Rows(0)("EkikinSannyuGaku")) < 0 Then
                            param = param + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsSaigaiEkikin").Rows(0)("EkikinSannyuGaku")) * -1
                        End If

                End Select


                ' "0" targets the addition table and "1" the deduction table; this choice sets
                ' both the table name and the matching set of posted names.
                If Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcKagenKbn")) = "0" Then
                    tableName = "M_HtsB04KasanMeisai"
                    htable = KasanMeisaiList

                ElseIf Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcKagenKbn")) = "1" Then
                    tableName = "M_HtsB04GenzanMeisai"
                    htable = GenzanMeisaiList
                End If


                ' Column map of the chosen table, used for every column access below.
                htk2 = ht.Item(tableName)

                ' Only a non-zero amount is posted. A zero amount, including one where item 1 or
                ' item 2 values cancel out, goes to the clearing branch instead.
                If param <> 0 Then

                    ' The new row is always filled, but it is added to the table only when no
                    ' transferred row with the same name exists. Otherwise it only carries values
                    ' into the existing row.
                    newr = ds.Tables(tableName).NewRow()


                    newr("JimushoID") = UserContext.JimushoID
                    newr("NaibuID") = UserContext.Komonsaki.NaibuID

                    ' makeMeisaiID receives the target table and the name of its ID column.
                    newr(CStr(htk2.Item("MeisaiID"))) = Me.makeMeisaiID(ds.Tables(tableName), CStr(htk2.Item("MeisaiID")))

                    newr(CStr(htk2.Item("MeisaiKbn"))) = Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcName"))

                    ' Marks the row as produced by this automatic transfer; the filters below and
                    ' the final reset both look for this flag.
                    newr(Framework.Library.NullReplace.NStr(htk2.Item("MeisaiTenkiKbn"))) = True

                    ' ShotokuCalcShoriKbn "0" puts the amount in the Ryuho column, while "1" puts
                    ' the category ShotokuCalcKbn and the amount in the Shagai columns. Columns
                    ' not set here keep their column defaults on newr and are copied as such in
                    ' the overwrite case.
                    If Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcShoriKbn")) = "0" Then
                        newr(CStr(htk2.Item("MeisaiRyuho"))) = param
                    ElseIf Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcShoriKbn")) = "1" Then
                        newr(CStr(htk2.Item("MeisaiShagaiKbn"))) = Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcKbn"))
                        newr(CStr(htk2.Item("MeisaiShagaiKingaku"))) = param
                    End If

                    TenkiDataView = ds.Tables(tableName).DefaultView

                    ' Only rows flagged as transferred match, so rows entered by hand with the
                    ' same MeisaiKbn are not touched by the update.
                    TenkiDataView.RowFilter = CStr(htk2.Item("MeisaiKbn")) & " = '" & Framework.Library.NullReplace.NStr(newr(CStr(htk2.Item("MeisaiKbn")))) & "' AND " & Framework.Library.NullReplace.NStr(htk2.Item("MeisaiTenkiKbn")) & " = 'True'"
                    ' With no match, the new row is added with its freshly made ID.
                    If TenkiDataView.Count = 0 Then
                        ds.Tables(tableName).Rows.Add(newr)
                    Else
                        ' On the first posting of this name in this call, values left by a
                        ' previous run are replaced outright. Columns this item does not use take
                        ' newr's unset values.
                        If Not htable.ContainsKey(Framework.Library.NullReplace.NStr(newr(CStr(htk2.Item("MeisaiKbn"))))) Then
                            TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiRyuho"))) = newr(CStr(htk2.Item("MeisaiRyuho")))
                            TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKbn"))) = newr(CStr(htk2.Item("MeisaiShagaiKbn")))
                            TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKingaku"))) = newr(CStr(htk2.Item("MeisaiShagaiKingaku")))
                        Else
                            ' On the second or later posting of the same name in this call,
                            ' amounts add up. For example, Ryuho 100 from the first item plus 50
                            ' from this one gives 150, and a Shagai category already set is kept.
                            TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiRyuho"))) = Framework.Library.NullReplace.NDec(TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiRyuho")))) + Framework.Library.NullReplace.NDec(newr(CStr(htk2.Item("MeisaiRyuho"))))
                            If Framework.Library.NullReplace.NStr(TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKbn")))).Trim = "" Then
                                TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKbn"))) = newr(CStr(htk2.Item("MeisaiShagaiKbn")))
                            End If

                            TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKingaku"))) = Framework.Library.NullReplace.NDec(TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKingaku")))) + Framework.Library.NullReplace.NDec(newr(CStr(htk2.Item("MeisaiShagaiKingaku"))))
                        End If
                        TenkiDataView.Item(0).EndEdit()
                    End If
                    ' Clearing the filter restores the table's shared DefaultView, which other
                    ' readers of ds.Tables(tableName).DefaultView would otherwise see filtered.
                    TenkiDataView.RowFilter = ""

                    ' Assigning through the indexer adds the key if absent. ContainsKey and
                    ' Contains then report the name as posted, even though the stored value is
                    ' Nothing.
                    htable(Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcName"))) = Nothing

                Else
                    ' 金額が0でも、結果表中に転記済みの行が存在する場合は、該当行をクリアする。
                    If Framework.Library.NullReplace.NBool(dr.Item("TenkiKbn")) Then
                        ' Clears only when no earlier item posted this name during this call, so a
                        ' later zero item cannot wipe an amount just written.
                        If Not htable.ContainsKey(Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcName"))) Then
                            TenkiDataView = ds.Tables(tableName).DefaultView
                            ' This filter has no TenkiKbn condition; instead, the DESC sort on the
                            ' flag puts transferred rows first, so the loop meets them before
                            ' hand-entered rows.
                            TenkiDataView.RowFilter = CStr(htk2.Item("MeisaiKbn")) & " = '" & Framework.Library.NullReplace.NStr(dr.Item("ShotokuCalcName")) & "'"
                            TenkiDataView.Sort = Framework.Library.NullReplace.NStr(htk2.Item("MeisaiTenkiKbn")) & " DESC"
                            If TenkiDataView.Count > 0 Then
                                Do
                                    ' Row 0 of the view is always the next transferred row,
                                    ' because nulling its MeisaiKbn below drops it out of the
                                    ' filter and moves the next row up. The loop stops at the
                                    ' first unflagged row, or when the view is empty.
                                    rvu = Framework.Library.NullReplace.NBool(TenkiDataView.Item(0)(Framework.Library.NullReplace.NStr(htk2.Item("MeisaiTenkiKbn"))))
                                    If rvu Then
                                        TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiRyuho"))) = DBNull.Value
                                        TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKbn"))) = DBNull.Value
                                        TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiShagaiKingaku"))) = DBNull.Value
                                        ' Clearing MeisaiKbn is what removes the row from the
                                        ' view; without it, the loop would keep processing the
                                        ' same row.
                                        TenkiDataView.Item(0)(CStr(htk2.Item("MeisaiKbn"))) = DBNull.Value
                                    Else
                                        Exit Do
                                    End If

                                Loop While TenkiDataView.Count > 0
                                ' AcceptChanges commits every pending change in the whole table,
                                ' including rows added or updated earlier in this call. Their
                                ' RowState becomes Unchanged.
                                ds.Tables(tableName).AcceptChanges()
                            End If
                            TenkiDataView.RowFilter = ""

                        End If
                    End If

                End If

            End If

            ksikibetsu = ksikibetsu + 1

        Loop Until ksikibetsu > 21

        'KasanMeisai
        drs = ds.Tables("M_HtsB04KasanMeisai").Select("KasanMeisaiTenkiKbn = 'True'")

        ' Any row still flagged as transferred whose name was not posted in this call loses the
        ' flag but keeps its amounts. An example is a row left by an earlier run for an item that
        ' is now inactive.
        For Each row As DataRow In drs
            If Not KasanMeisaiList.Contains(Framework.Library.NullReplace.NStr(row("KasanMeisaiKbn"))) Then
                row("KasanMeisaiTenkiKbn") = False
            End If

        Next

        'GenzanMeisai
        drs = ds.Tables("M_HtsB04GenzanMeisai").Select("GenzanMeisaiTenkiKbn = 'True'")

        ' Same reset for the deduction table, checked against GenzanMeisaiList.
        For Each row As DataRow In drs
            If Not GenzanMeisaiList.Contains(Framework.Library.NullReplace.NStr(row("GenzanMeisaiKbn"))) Then
                row("GenzanMeisaiTenkiKbn") = False
            End If
        Next

        ' Returns the same DataSet instance that was passed in, with all the changes above
        ' applied.
        Return ds

    End Function

End Class
End Namespace

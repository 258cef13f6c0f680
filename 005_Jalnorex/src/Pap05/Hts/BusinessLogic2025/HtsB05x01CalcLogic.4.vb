' Carries amounts from the first row of the B05x02 table into the B05x01 detail table as KichuZoka
' entries, each keyed by a label name held in the relation table. AutoTenki2 turns negative source
' values into positive amounts and routes them to whichever of the three labels are filled in. For
' each label it then either upserts a detail row or, when the amount is zero, clears that label's
' rows through clear2. delete1 runs last: it removes detail rows left fully blank, renumbers
' MeisaiID from zero and accepts the detail table's changes. clear1 blanks a label's rows only
' when the label is not a key of a given Hashtable.
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025.XSD
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Common.Data.XSD
Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsB05x01CalcLogic
        Inherits BusinessLogicBase

 
        ' ****************************************************************
        ' §^Ý¾°ÙFunctionޝޱ¹
        ' ----------------------------------------------------------------
        ' \¦: ÌßÛ°ÄÞÉÉ½ÄÞÙÍÞÝé
        ' Os: 
        ' õ: 
        ' ****************************************************************
        Public Function AutoTenki2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim rowMeisai As DataRow        '¾×sÌÍ
            Dim i As Integer
            Dim rowRelation As DataRow
            Dim rowQ_B05x02 As DataRow
            ' Final per-label amounts, set once the three names have been checked below.
            Dim kampuZeiTenkiHojin As Decimal = 0
            Dim kampuZeiTenkiDofuken As Decimal = 0
            Dim kampuZeiTenkiShicho As Decimal = 0
            Dim hojinUmu As Boolean = False
            ' The detail table that the three upserts, clear2 and delete1 all edit.
            Dim tblMeisai As DataTable = ds.Tables(M_HtsB05x01Meisai.TableName) '×sÌÍÌYÆ°Ü½Ì½ÌÎ
            ' The relation and B05x02 tables must each hold at least one row; only row 0 of each
            ' is read.
            rowRelation = ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)      '¹½ÝÉ¼½½ÌÎ
            rowQ_B05x02 = ds.Tables(M_HtsB05x02.TableName).Rows(0)

            '2Ï¼½ÄÞÐÀÌß¯¯Á°Ì¶³(<140>)
            'ÀÝ½ÄÞô²¸ÞÚÝõÌÆªèÚ¯ÌÞÌÛØÄÞòæ¾
            'Ù°¶²°ÌÞÌÛØÄÞAÆ»Ü½ÈÊßÀÞ»ò
            'Ù°¶²°ÌÞÌÛØÄÞCAÆ»Ü½Á±Ýõ¹òæ¾
            If NStr(ds.Tables(M_HtsBasicInfo.TableName).Rows(0)("HojinKbn")) <> "0" Then  '   Ũů¸Þ̶ù=ºİÊÞª²İÊ޼®Ù     ¢¢
                '■2012082500111 HojinKbn=4 μζÈιêÚΈνΑΈ½ÔEbƶÝEb³®(200)
                If NStr(ds.Tables(M_HtsBasicInfo.TableName).Rows(0)("HojinKbn")) <> "4" Then
                    ' hojinUmu ends True when HojinKbn is "0" or "4", or when it is "1" and either
                    ' Koeki flag is set; any other HojinKbn, including "1" with both flags off,
                    ' leaves it False and so keeps kampuZei at zero.
                    If NStr(ds.Tables(M_HtsBasicInfo.TableName).Rows(0)("HojinKbn")) = "1" AndAlso _
                        (NBool(ds.Tables(M_HtsBasicInfo.TableName).Rows(0)("KoekiHojinIppanShadanKbn")) OrElse _
                         NBool(ds.Tables(M_HtsBasicInfo.TableName).Rows(0)("KoekiHojinKoekiShadanKbn"))) Then
                        hojinUmu = True
                    End If
                Else
                    hojinUmu = True
                End If
            Else
                hojinUmu = True
            End If

            ' Positive amounts to post; each stays 0 unless its source value is negative.
            Dim kampuZei As Decimal = 0                '«Á°ÌÆ³ù<159>
            Dim kampuZeiDofuken As Decimal = 0         '«Á°Ì³ù<159>
            Dim kampuZeiShicho As Decimal = 0          '«Á°Ð¼<159>

            If hojinUmu = True Then
                '<143>140B
                If NDec(rowQ_B05x02("HojinKakuteiToukiHasseiZei")) < 0 Then
                    ' Only negative source values count, with the sign flipped; e.g.
                    ' HojinKakuteiToukiHasseiZei -300 and HojinKakuteiToukiHasseiZeiKampu -50 give
                    ' kampuZei 350, while -300 and +20 give 300.
                    kampuZei = NDec(rowQ_B05x02("HojinKakuteiToukiHasseiZei")) * -1
                End If
                '<143>140B
                If NDec(rowQ_B05x02("HojinKakuteiToukiHasseiZeiKampu")) < 0 Then
                    kampuZei = kampuZei + (NDec(rowQ_B05x02("HojinKakuteiToukiHasseiZeiKampu")) * -1)
                End If
            End If

            '<143>140B
            If NDec(rowQ_B05x02("DofukenKakuteiToukiHasseiKampuZei")) < 0 Then
                ' Unlike kampuZei, the Dofuken and Shichoson amounts are taken whatever hojinUmu
                ' is, again only when negative.
                kampuZeiDofuken = NDec(rowQ_B05x02("DofukenKakuteiToukiHasseiKampuZei")) * -1
            End If

            '<143>140B
            If NDec(rowQ_B05x02("ShichosonKakuteiToukiHasseiKampuZei")) < 0 Then
                kampuZeiShicho = NDec(rowQ_B05x02("ShichosonKakuteiToukiHasseiKampuZei")) * -1
            End If

            ' The eight branches cover every filled/blank combination of the three names, so
            ' exactly one runs; an amount whose own name is blank is folded into a named
            ' neighbour, so a nonzero final amount always has a nonblank name for the upserts
            ' below.
            If NStr(rowRelation("RiekiTsumitateKampuHojinName")) <> "" AndAlso _
               NStr(rowRelation("RiekiTsumitateKampuDofukenName")) <> "" AndAlso _
               NStr(rowRelation("RiekiTsumitateKampuShichosonName")) <> "" Then

                '³¹Ö°ÄÞǯðÝÌƷ®ÜÝè
                kampuZeiTenkiHojin = kampuZei
                ' All three names filled: each amount goes to its own label.
                kampuZeiTenkiDofuken = kampuZeiDofuken
                kampuZeiTenkiShicho = kampuZeiShicho

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) <> "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) <> "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) = "" Then

                kampuZeiTenkiHojin = kampuZei
                ' Shichoson name blank: its amount joins Dofuken, e.g. 40 + 10 gives Dofuken 50
                ' and Shicho 0.
                kampuZeiTenkiDofuken = kampuZeiDofuken + kampuZeiShicho
                kampuZeiTenkiShicho = 0

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) <> "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) <> "" Then

                kampuZeiTenkiHojin = kampuZei
                kampuZeiTenkiDofuken = 0
                ' Dofuken name blank: its amount moves to Shicho instead.
                kampuZeiTenkiShicho = kampuZeiDofuken + kampuZeiShicho

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) <> "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) = "" Then

                ' Only the Hojin name is filled, so it takes the sum of all three.
                kampuZeiTenkiHojin = kampuZei + kampuZeiDofuken + kampuZeiShicho
                kampuZeiTenkiDofuken = 0
                kampuZeiTenkiShicho = 0

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) <> "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) <> "" Then

                kampuZeiTenkiHojin = 0
                ' Hojin name blank: kampuZei joins Dofuken, while Shicho keeps its own amount.
                kampuZeiTenkiDofuken = kampuZei + kampuZeiDofuken
                kampuZeiTenkiShicho = kampuZeiShicho

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) <> "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) = "" Then

                kampuZeiTenkiHojin = 0
                ' Only Dofuken is named, so it takes all three.
                kampuZeiTenkiDofuken = kampuZei + kampuZeiDofuken + kampuZeiShicho
                kampuZeiTenkiShicho = 0

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) <> "" Then

                kampuZeiTenkiHojin = 0
                kampuZeiTenkiDofuken = 0
                ' Only Shichoson is named, so it takes all three.
                kampuZeiTenkiShicho = kampuZei + kampuZeiDofuken + kampuZeiShicho

            ElseIf NStr(rowRelation("RiekiTsumitateKampuHojinName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuDofukenName")) = "" AndAlso _
                NStr(rowRelation("RiekiTsumitateKampuShichosonName")) = "" Then

                ' No name filled: nothing is posted and every label falls through to clear2 below.
                kampuZeiTenkiHojin = 0
                kampuZeiTenkiDofuken = 0
                kampuZeiTenkiShicho = 0

            End If

            'uºİÊÞª²İÊ޼®Ùv
            If kampuZeiTenkiHojin <> 0 Then
                ' Empty detail table: the first row gets MeisaiID 0 directly.
                If tblMeisai.Rows.Count = 0 Then       '²½ÄÞË³ÌÞÀÞðÁª¸
                    rowMeisai = tblMeisai.NewRow
                    rowMeisai(M_HtsB05x01Meisai.JimushoID) = UserContext.JimushoID
                    rowMeisai(M_HtsB05x01Meisai.NaibuID) = UserContext.Komonsaki.NaibuID
                    rowMeisai(M_HtsB05x01Meisai.MeisaiID) = 0
                    rowMeisai(M_HtsB05x01Meisai.KbnName) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuHojinName"))
                    rowMeisai(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiHojin
                    tblMeisai.Rows.Add(rowMeisai)
                Else
                    ' Updates the first row whose KbnName matches and stops; the For bound is
                    ' fixed on entry, so a row appended at the last index is never revisited.
                    For i = 0 To tblMeisai.Rows.Count - 1       'MeisaiID·²½ÄÞ¨Ì°¿Ý¸Up
                        If NStr(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName)) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuHojinName")) Then
                            tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiHojin
                            Exit For
                        End If
                        ' Reached only when no row matched, since a match on the last row exits
                        ' before this check; a new row is then appended.
                        If i = tblMeisai.Rows.Count - 1 Then       '²½ÄÞË³ÌÞÀÞðÁª¸
                            rowMeisai = tblMeisai.NewRow
                            rowMeisai(M_HtsB05x01Meisai.JimushoID) = UserContext.JimushoID
                            rowMeisai(M_HtsB05x01Meisai.NaibuID) = UserContext.Komonsaki.NaibuID
                            ' The ID set here is replaced anyway when delete1 renumbers every row.
                            rowMeisai(M_HtsB05x01Meisai.MeisaiID) = makeMeisaiID(tblMeisai, M_HtsB05x01Meisai.MeisaiID)
                            rowMeisai(M_HtsB05x01Meisai.KbnName) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuHojinName"))
                            rowMeisai(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiHojin
                            tblMeisai.Rows.Add(rowMeisai)
                        End If
                    Next
                End If
            Else
                ' A zero amount clears KichuZoka on the label's rows, and blanks a whole row if it
                ' carries no other amounts.
                Call clear2(UserContext, ds, NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuHojinName")))
            End If

            'uºİÊÞª²Ý«νßv
            If kampuZeiTenkiDofuken <> 0 Then
                ' Same upsert as the Hojin block, for the Dofuken label and amount.
                If tblMeisai.Rows.Count = 0 Then       '²½ÄÞË³ÌÞÀÞðÁª¸
                    rowMeisai = tblMeisai.NewRow
                    rowMeisai(M_HtsB05x01Meisai.JimushoID) = UserContext.JimushoID
                    rowMeisai(M_HtsB05x01Meisai.NaibuID) = UserContext.Komonsaki.NaibuID
                    rowMeisai(M_HtsB05x01Meisai.MeisaiID) = 0
                    rowMeisai(M_HtsB05x01Meisai.KbnName) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuDofukenName"))
                    rowMeisai(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiDofuken
                    tblMeisai.Rows.Add(rowMeisai)
                Else
                    For i = 0 To tblMeisai.Rows.Count - 1       'MeisaiID·²½ÄÞ¨Ì°¿Ý¸Up
                        If NStr(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName)) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuDofukenName")) Then
                            tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiDofuken
                            Exit For
                        End If
                        If i = tblMeisai.Rows.Count - 1 Then       '²½ÄÞË³ÌÞÀÞðÁª¸
                            rowMeisai = tblMeisai.NewRow
                            rowMeisai(M_HtsB05x01Meisai.JimushoID) = UserContext.JimushoID
                            rowMeisai(M_HtsB05x01Meisai.NaibuID) = UserContext.Komonsaki.NaibuID
                            rowMeisai(M_HtsB05x01Meisai.MeisaiID) = makeMeisaiID(tblMeisai, M_HtsB05x01Meisai.MeisaiID)
                            rowMeisai(M_HtsB05x01Meisai.KbnName) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuDofukenName"))
                            rowMeisai(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiDofuken
                            tblMeisai.Rows.Add(rowMeisai)
                        End If
                    Next
                End If
            Else
                clear2(UserContext, ds, NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuDofukenName")))
            End If

            'uºİÊÞª²Ð¼ßv
            If kampuZeiTenkiShicho <> 0 Then
                ' Same upsert again, for the Shichoson label and amount.
                If tblMeisai.Rows.Count = 0 Then       '²½ÄÞË³ÌÞÀÞðÁª¸
                    rowMeisai = tblMeisai.NewRow
                    rowMeisai(M_HtsB05x01Meisai.JimushoID) = UserContext.JimushoID
                    rowMeisai(M_HtsB05x01Meisai.NaibuID) = UserContext.Komonsaki.NaibuID
                    rowMeisai(M_HtsB05x01Meisai.MeisaiID) = 0
                    rowMeisai(M_HtsB05x01Meisai.KbnName) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuShichosonName"))
                    rowMeisai(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiShicho
                    tblMeisai.Rows.Add(rowMeisai)
                Else
                    For i = 0 To tblMeisai.Rows.Count - 1       'MeisaiID·²½ÄÞ¨Ì°¿Ý¸Up
                        If NStr(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName)) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuShichosonName")) Then
                            tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiShicho
                            Exit For
                        End If
                        If i = tblMeisai.Rows.Count - 1 Then       '²½ÄÞË³ÌÞÀÞðÁª¸
                            rowMeisai = tblMeisai.NewRow
                            rowMeisai(M_HtsB05x01Meisai.JimushoID) = UserContext.JimushoID
                            rowMeisai(M_HtsB05x01Meisai.NaibuID) = UserContext.Komonsaki.NaibuID
                            rowMeisai(M_HtsB05x01Meisai.MeisaiID) = makeMeisaiID(tblMeisai, M_HtsB05x01Meisai.MeisaiID)
                            rowMeisai(M_HtsB05x01Meisai.KbnName) = NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuShichosonName"))
                            rowMeisai(M_HtsB05x01Meisai.KichuZoka) = kampuZeiTenkiShicho
                            tblMeisai.Rows.Add(rowMeisai)
                        End If
                    Next
                End If
            Else
                clear2(UserContext, ds, NStr(ds.Tables(M_HtsBeppyoRelation.TableName).Rows(0)("RiekiTsumitateKampuShichosonName")))
            End If

            ' Must run after all three passes so rows blanked by clear2 are removed and IDs
            ' renumbered once.
            ds = delete1(UserContext, ds)

            ' ds is the same DataSet that was received, edited in place.
            Return ds
        End Function

        '<002>
        Private Sub clear1(ByVal usercontext As UserContextData, ByVal ds As DataSet, ByVal kbnName As String, ByVal tenkiName As Hashtable)
            '¼ÊÞBÆuÂ̲¿çÑØ²Y»ŞƳŞHª°½·§¢v·¹Ş×ŞÌß¯Ä¯¾Ù¶ÞÆ¸ŞÆó¶³(<142>)
            '²½ÄÞË³ÌÞÀÞ¨¶ÞÉê°ÄªĞİ¾²Ę¨ÌÞu¼ÊÞBv=³ŕÊ¿İ=ĞİÃŞİ³Ş°¸Æݶर³Pi·Ô¶²°¼Î°İIEv¼®İªÄªğ
            If tenkiName.ContainsKey(kbnName) = True Then
            Else
                ' Unless kbnName is a key of tenkiName, every detail row with that KbnName has its
                ' name and all four amount columns set to DBNull unconditionally, leaving it for
                ' delete1 to remove.
                Dim tblMeisai As DataTable = ds.Tables(M_HtsB05x01Meisai.TableName) '×sÌÍÌYÆ°Ü½Ì½ÌÎ
                Dim i As Integer
                '²Ò²ÝÁª¸
                Dim tblBeppyoAutoTenki As DataTable = ds.Tables(M_HtsBeppyoAutoTenki.TableName)

                For i = 0 To tblMeisai.Rows.Count - 1
                    Dim name As String = NStr(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName))
                    If name = kbnName Then
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuGensho) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuZoka) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KishuTsumitate) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.SashihikiTsumitate) = System.DBNull.Value
                    End If
                Next
                tblBeppyoAutoTenki = Nothing
            End If
        End Sub

        '<002>
        Private Sub clear2(ByVal usercontext As UserContextData, ByVal ds As DataSet, ByVal kbnName As String)

            '²½ÄÞË³ÌÞÀÞ¨¶ÞÉê°Ä
            Dim tblMeisai As DataTable = ds.Tables(M_HtsB05x01Meisai.TableName) '×sÌÍÌYÆ°Ü½Ì½ÌÎ
            Dim i As Integer
            '²Ò²ÝÁª¸
            Dim tblBeppyoAutoTenki As DataTable = ds.Tables(M_HtsBeppyoAutoTenki.TableName)

            ' Every row matching kbnName is handled, so duplicate labels are all cleared.
            For i = 0 To tblMeisai.Rows.Count - 1
                Dim name As String = NStr(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName))
                If name = kbnName Then
                    ' The row keeps its name and other amounts unless KishuTsumitate and
                    ' KichuGensho both read zero; only then are the remaining columns blanked so
                    ' delete1 can drop the row.
                    If NDec(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KishuTsumitate)) = 0 AndAlso _
                        NDec(tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuGensho)) = 0 Then
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KbnName) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuGensho) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.KishuTsumitate) = System.DBNull.Value
                        tblMeisai.Rows(i)(M_HtsB05x01Meisai.SashihikiTsumitate) = System.DBNull.Value
                    End If
                    ' KichuZoka is cleared on every matching row whatever the check above decided,
                    ' removing the previously posted amount.
                    tblMeisai.Rows(i)(M_HtsB05x01Meisai.KichuZoka) = System.DBNull.Value
                End If
            Next
            tblBeppyoAutoTenki = Nothing
        End Sub

        '<002>
        Private Function delete1(ByVal usercontext As UserContextData, ByVal ds As DataSet) As DataSet

            ' i starts at 0 by default, which the first loop relies on.
            Dim i As Integer
            Dim tblMeisai As DataTable = ds.Tables(M_HtsB05x01Meisai.TableName) '×sÌÍÌYÆ°Ü½Ì½ÌÎ
            ' Works through the default view, whose rows are the table's current rows in view
            ' order.
            Dim viewMeisai As DataView = ds.Tables(M_HtsB05x01Meisai.TableName).DefaultView

            While i < viewMeisai.Count
                ' A row counts as empty only when all five columns read as empty strings.
                If NStr(viewMeisai(i)(M_HtsB05x01Meisai.KbnName)) = "" AndAlso _
                   NStr(viewMeisai(i)(M_HtsB05x01Meisai.KichuGensho)) = "" AndAlso _
                   NStr(viewMeisai(i)(M_HtsB05x01Meisai.KichuZoka)) = "" AndAlso _
                   NStr(viewMeisai(i)(M_HtsB05x01Meisai.KishuTsumitate)) = "" AndAlso _
                   NStr(viewMeisai(i)(M_HtsB05x01Meisai.SashihikiTsumitate)) = "" Then
                    viewMeisai(i).Delete()
                    ' A deleted row leaves the view, shifting the next row into index i; stepping
                    ' back one keeps it from being skipped. E.g. rows A, B, C with A empty: A is
                    ' deleted, B moves to 0, i goes to -1 then back to 0, and B is checked.
                    i = i - 1
                End If
                i = i + 1
            End While

            i = 0
            While i < viewMeisai.Count
                ' Renumbers MeisaiID to 0..n-1 in view order, e.g. IDs 0, 3, 5 left after deletes
                ' become 0, 1, 2.
                viewMeisai(i)(M_HtsB05x01Meisai.MeisaiID) = i
                i = i + 1
            End While

            '¦¶ÞÉüì43ÉÌÉSÊ·ÌßÀÞ±ÉÉSÊ·l¼®Ùê·¶³.
            ds.Tables(M_HtsB05x01Meisai.TableName).AcceptChanges()

            ' AcceptChanges above has removed the deleted rows for good and marked the rest
            ' Unchanged, so row states no longer record the edits made in this pass.
            Return ds

        End Function

    End Class


End Namespace

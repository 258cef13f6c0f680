' Computes apportionment bases for a prefectural tax and a municipal tax from a DataSet of
' establishment rows, and writes the totals and classification codes back into the same DataSet.
' CalcControl runs KenBunkatsuCalc first, then ShiBunkatsuCalc, then the HtsLimitCheckLogic check.
' ShiBunkatsuCalc compares its per-municipality sums against the grand total that KenBunkatsuCalc
' stores in M_HtsChihoBasicInfo, so that order matters. Rows are scoped to the current office
' through a JimushoID/NaibuID filter built from the user context. Accumulated fields are cleared
' before summing, so a rerun does not double-count.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    <ClassVersion("1.6.0")> _
    Public Class HtsJigyoshoBunkatsuCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Returns the DataSet unchanged when there are no establishment rows. Otherwise each step
        ''' receives and returns the same DataSet, so the result of one step is the input of the
        ''' next.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count <= 0 Then
                Return ds
            End If
            Dim ShichosonCode As String = NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("ShichosonCode"))
            Dim TodofukenCode As String = Framework.Library.Strings.MidB(ShichosonCode, 1, 3)
            ' Must run before ShiBunkatsuCalc, because the latter's whole-total test reads
            ' JyuminzeiBunkatuKijyunSoninzu, which is only filled here.
            ds = KenBunkatsuCalc(UserContext, ds)
            ds = ShiBunkatsuCalc(UserContext, ds)

            ' 条例基準額判定
            Dim clsHtsLimitCheckLogic As HtsLimitCheckLogic = New HtsLimitCheckLogic
            ds = clsHtsLimitCheckLogic.HtsAllLimitCheck(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' 都道府県分割基準額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function KenBunkatsuCalc(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count <= 0 Then
                Return ds
            End If

            ' Keys are two-character code prefixes. Count ends up holding how many distinct
            ' prefixes pass the end-of-period test further down.
            Dim ht As Hashtable = New Hashtable()               '市町村の数をカウントする。
            Dim Count As Integer = 0
            ' Every view in this method shares this filter, so only the current office's rows are
            ' read or changed. JimushoID is quoted as text, while NaibuID is compared as a number.
            Dim JimushoFilter As String = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID

            Dim dvJigyoshoInfo As DataView = New DataView(ds.Tables("M_HtsJigyoshoInfo"))
            Dim dvC10xSeizo As DataView = New DataView(ds.Tables("M_HtsC10xSeizo"))
            Dim dvC10xHiSeizo As DataView = New DataView(ds.Tables("M_HtsC10xHiSeizo"))
            dvC10xSeizo.RowFilter = JimushoFilter & " AND MeisaiKbn = '1'"  ' 2行目、3行目
            dvC10xHiSeizo.RowFilter = JimushoFilter & " AND MeisaiKbn = '1'"  ' 2行目、3行目

            Dim Onaji As Boolean = False
            Dim Okoka As Boolean = False
            Dim drv As DataRowView

            ' Clears the accumulated columns on all MeisaiKbn '1' rows first, because the loop
            ' below adds into them. Without this step a second run would double the sums.
            For Each drv In dvC10xSeizo
                drv("JigyoBunkatsuKijun") = 0
                drv("DofukenBunkatsuKijunNin") = 0
                drv.EndEdit()
            Next
            For Each drv In dvC10xHiSeizo
                drv("JigyoBunkatsuKijunUp") = 0
                drv("DofukenBunkatsuKijunNin") = 0
                drv("JigyoBunkatsuKijunDown") = 0
                drv.EndEdit()
            Next
            ' Row 0 of M_HtsChihoBasicInfo must exist. Its five totals restart at zero for the
            ' same reason.
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuNinzu") = 0
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuIgaiNinzu") = 0
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyozeiBunkatuKijyunSoninzu") = 0
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JyuminzeiBunkatuKijyunSoninzu") = 0
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu") = 0

            dvJigyoshoInfo.RowFilter = JimushoFilter
            ' Sorting by JigyoshoNumber fixes the order in which establishments are visited. The
            ' tail section below reuses this view with only the office filter applied.
            dvJigyoshoInfo.Sort = "JigyoshoNumber"

            Dim drv1 As DataRowView
            For Each drv1 In dvJigyoshoInfo

                Dim ShichosonCode As String = Left(NullReplace.NStr(drv1("ShichosonCode")), 2)
                Dim Jigyoyoshi() As String = {"'0'", "'1'"}
                ' Each establishment is added to both the JigyoYoshikiKbn '0' row and the '1' row
                ' of its prefix, so the two rows carry identical totals. The array values are
                ' already quoted for the filter expression.
                For Each Jigyoyoshikbn As String In Jigyoyoshi
                    dvC10xSeizo.RowFilter = JimushoFilter & " AND TodofukenCode = '" & ShichosonCode & "' AND MeisaiKbn = '1' AND JigyoYoshikiKbn = " & Jigyoyoshikbn
                    dvC10xHiSeizo.RowFilter = JimushoFilter & " AND TodofukenCode = '" & ShichosonCode & "' AND MeisaiKbn = '1' AND JigyoYoshikiKbn = " & Jigyoyoshikbn

                    ' Item(0) assumes a matching row exists in both tables for every prefix and
                    ' both kinds; a missing row raises an index error rather than being skipped.
                    ' In the non-manufacturing row, Jigyozei goes into the upper column and
                    ' Jigyoshosu into the lower one.
                    dvC10xSeizo.Item(0)("JigyoBunkatsuKijun") = NullReplace.NDec(dvC10xSeizo.Item(0)("JigyoBunkatsuKijun")) + NullReplace.NDec(drv1("Jigyozei"))
                    dvC10xHiSeizo.Item(0)("JigyoBunkatsuKijunUp") = NullReplace.NDec(dvC10xHiSeizo.Item(0)("JigyoBunkatsuKijunUp")) + NullReplace.NDec(drv1("Jigyozei"))

                    dvC10xSeizo.Item(0)("DofukenBunkatsuKijunNin") = NullReplace.NDec(dvC10xSeizo.Item(0)("DofukenBunkatsuKijunNin")) + NullReplace.NDec(drv1("Juminzei"))
                    dvC10xHiSeizo.Item(0)("DofukenBunkatsuKijunNin") = NullReplace.NDec(dvC10xHiSeizo.Item(0)("DofukenBunkatsuKijunNin")) + NullReplace.NDec(drv1("Juminzei"))

                    dvC10xHiSeizo.Item(0)("JigyoBunkatsuKijunDown") = NullReplace.NDec(dvC10xHiSeizo.Item(0)("JigyoBunkatsuKijunDown")) + NullReplace.NDec(drv1("Jigyoshosu"))

                    dvC10xSeizo.Item(0).EndEdit()
                    dvC10xHiSeizo.Item(0).EndEdit()
                Next

                ' Prefix "131" adds the establishment's Juminzei to TokubetukuNinzu and sets
                ' Onaji. Prefixes "132", "133" and "134" fall through the nested tests, add into
                ' TokubetukuIgaiNinzu and set Okoka. Every other prefix, including "131", jumps
                ' straight to Othr.
                If (Left(NullReplace.NStr(drv1("ShichosonCode")), 3)) = "131" Then
                    ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuNinzu") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuNinzu")) + NullReplace.NDec(drv1("Juminzei"))
                    Onaji = True
                End If

                If (Left(NullReplace.NStr(drv1("ShichosonCode")), 3)) <> "132" Then
                    If (Left(NullReplace.NStr(drv1("ShichosonCode")), 3)) <> "133" Then
                        If (Left(NullReplace.NStr(drv1("ShichosonCode")), 3)) <> "134" Then
                            GoTo Othr
                        End If
                    End If
                End If
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuIgaiNinzu") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuIgaiNinzu")) + NullReplace.NDec(drv1("Juminzei"))
                Okoka = True
Othr:
                ' Grand totals for all of the office's establishments, regardless of prefix. They
                ' are later compared with per-prefix sums here and with per-group sums in
                ' ShiBunkatsuCalc.
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyozeiBunkatuKijyunSoninzu") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyozeiBunkatuKijyunSoninzu")) + NullReplace.NDec(drv1("Jigyozei"))
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JyuminzeiBunkatuKijyunSoninzu") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JyuminzeiBunkatuKijyunSoninzu")) + NullReplace.NDec(drv1("Juminzei"))
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu")) + NullReplace.NDec(drv1("Jigyoshosu"))

                ' A prefix counts once only, and only from rows with MatsujitsuKbn True and a
                ' Shurui other than "3". Example: qualifying rows with prefixes 13, 13 and 14 give
                ' Count = 2.
                If NullReplace.NBool(drv1("MatsujitsuKbn")) AndAlso NullReplace.NStr(drv1("Shurui")) <> "3" Then
                    If Not ht.Contains(ShichosonCode) Then
                        Count += 1
                        ht.Add(ShichosonCode, Nothing)
                    End If
                End If
            Next

            ' With RokugoKensu above 1, more than two counted prefixes and capital of at least
            ' 10,000,000, the code is "3"; otherwise it is "1". Capital comes from
            ' M_CmmKomonsakiInfo.Shihonkin, unless SeisanHojinKbn is "2", in which case
            ' M_HtsB010Common.KaisanShihonkin is used.
            If NullReplace.NInt(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("RokugoKensu")) > 1 Then
                If Count > 2 Then
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "2" Then
                        If NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) >= 10000000 Then
                            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "3"
                            GoTo tail
                        End If
                    End If
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "2" Then
                        If NullReplace.NDec(ds.Tables("M_HtsB010Common").Rows(0)("KaisanShihonkin")) >= 10000000 Then
                            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "3"
                            GoTo tail
                        End If
                    End If
                End If
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "1"
            Else
                ' With RokugoKensu of 1 or less, code "2" needs both a "131" row (Onaji) and a
                ' "132" to "134" row (Okoka). Any other mix gives "0".
                If Okoka Then
                    If Onaji Then
                        ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "2"
                    Else
                        ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "0"
                    End If
                Else
                    ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "0"
                End If
            End If
tail:
            Dim Gyoshu As Boolean = False
            Dim strSikchouson As String = ""
            Dim drv2 As DataRowView
            ' Takes the two-character prefix of the first Shurui "0" row in raw table order, not
            ' in the sorted view. If no such row exists, the prefix stays empty.
            For i As Integer = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                If NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i)("Shurui")) = "0" Then
                    strSikchouson = Left(NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i)("ShichosonCode")), 2)
                    Exit For
                End If
            Next
            ' Gyoshu becomes True if any establishment outside that prefix has Shurui "1" or "2".
            ' Rows inside the prefix are skipped through JosenSkip.
            For Each drv2 In dvJigyoshoInfo
                If strSikchouson = Left(NullReplace.NStr(drv2("ShichosonCode")), 2) Then
                    '自市町村の場合は、処理を行わない。
                    GoTo JosenSkip
                End If
                If NullReplace.NStr(drv2("Shurui")) = "1" Or NullReplace.NStr(drv2("Shurui")) = "2" Then '1=本社、２＝工場
                    Gyoshu = True
                    Exit For
                End If
JosenSkip:
            Next
            ' The fresh views drop the per-prefix filter left by the main loop and keep only the
            ' JigyoYoshikiKbn '0' rows, one per prefix.
            dvC10xSeizo = New DataView(ds.Tables("M_HtsC10xSeizo"))
            dvC10xHiSeizo = New DataView(ds.Tables("M_HtsC10xHiSeizo"))
            dvC10xSeizo.RowFilter = JimushoFilter & " AND MeisaiKbn = '1' AND JigyoYoshikiKbn = '0'"    ' 2行目
            dvC10xHiSeizo.RowFilter = JimushoFilter & " AND MeisaiKbn = '1' AND JigyoYoshikiKbn = '0'"   ' 2行目

            ' Only codes "1" and "3" can be overridden to "4", and only when one prefix alone
            ' carries the whole office total and Gyoshu is False. Example: Jigyozei of 30 in
            ' prefix 13 and 0 in prefix 14 makes the prefix-13 row equal the total of 30.
            If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn")) = "1" OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn")) = "3" Then

                ' When Gyoshukbn is False, the check uses the single column of the manufacturing
                ' table. When it is True, the non-manufacturing row's upper column must equal the
                ' Jigyozei total and its lower column must equal JgyosyoKensu.
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("Gyoshukbn")) = False Then

                    For Each drv3 As DataRowView In dvC10xSeizo
                        If NullReplace.NDec(drv3("JigyoBunkatsuKijun")) = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyozeiBunkatuKijyunSoninzu")) Then
                            If Gyoshu = False Then ' 2行目(製造業その他) 
                                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "4"
                                GoTo finish
                            End If
                        End If
                    Next
                Else
                    For Each drv4 As DataRowView In dvC10xHiSeizo
                        If NullReplace.NDec(drv4("JigyoBunkatsuKijunUp")) = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyozeiBunkatuKijyunSoninzu")) Then
                            If NullReplace.NDec(drv4("JigyoBunkatsuKijunDown")) = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu")) Then
                                If Gyoshu = False Then ' 2行目
                                    ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn") = "4"
                                    GoTo finish
                                End If
                            End If
                        End If
                    Next
                End If

            End If
finish:
            Return ds
        End Function

        ''' <summary>
        ''' 市町村分割基準額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function ShiBunkatsuCalc(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count <= 0 Then
                Return ds
            End If

            Dim htJigyoshoList As Hashtable = New Hashtable()
            ' httmp's keys define the municipal groups. Each full ShichosonCode is its own key,
            ' except that all codes starting with "131" share the empty key. The loop reads every
            ' table row, not only the office's.
            Dim httmp As Hashtable = New Hashtable()

            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows
                htJigyoshoList(Left(NullReplace.NStr(dr("ShichosonCode")), 2)) = ""
                If Left(NullReplace.NStr(dr("ShichosonCode")), 3) <> "131" Then
                    httmp(NullReplace.NStr(dr("ShichosonCode"))) = ""
                Else
                    httmp("") = ""
                End If
            Next

            Dim JimushoFilter As String = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID
            Dim dvJigyoshoInfo As DataView = New DataView(ds.Tables("M_HtsJigyoshoInfo"))
            Dim dvC22x02Meisai As DataView = New DataView(ds.Tables("M_HtsC22x02Meisai"))
            Dim dvC20Meisai As DataView = New DataView(ds.Tables("M_HtsC20Meisai"))
            Dim Onaji As Boolean = False
            Dim strSikchouson As String = ""

            ' Unlike KenBunkatsuCalc, this keeps the full code of the first Shurui "0" row, so the
            ' comparisons below work per municipality rather than per prefix.
            For imp As Integer = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                If NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(imp)("Shurui")) = "0" Then
                    strSikchouson = NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(imp)("ShichosonCode"))
                    Exit For
                End If
            Next
            Dim drv1 As DataRowView
            ' The view has no filter yet, so every row is checked. Onaji becomes True when a row
            ' in another municipality has Shurui "1" or "2".
            For Each drv1 In dvJigyoshoInfo
                If strSikchouson <> NullReplace.NStr(drv1("ShichosonCode")) Then
                    If NullReplace.NStr(drv1("Shurui")) = "1" Or NullReplace.NStr(drv1("Shurui")) = "2" Then '1=本社、２＝工場
                        Onaji = True
                        Exit For
                    End If
                End If
            Next
            ' Clears the accumulators before the group loop adds into them. The total in row 0 of
            ' M_HtsC22x02 is reset to DBNull and rebuilt as the sum over all groups.
            dvC22x02Meisai.RowFilter = JimushoFilter & " AND MeisaiKbn = '1'"
            Dim drv2 As DataRowView
            For Each drv2 In dvC22x02Meisai
                drv2("BunkatsuKijunNin") = 0
                drv2.EndEdit()
            Next
            ds.Tables("M_HtsC22x02").Rows(0)("BunkatsuKijunJugyoshaTotal") = DBNull.Value
            Dim JuminzeiFlag As Boolean = False
            Dim key As String

            ' Makes one pass per group. The empty key selects all "131" codes through Like; any
            ' other key needs an exact match.
            For Each key In httmp.Keys
                If key <> "" Then
                    dvJigyoshoInfo.RowFilter = JimushoFilter & " AND ShichosonCode = '" & key & "'"
                Else
                    dvJigyoshoInfo.RowFilter = JimushoFilter & " AND ShichosonCode Like '131*'"
                End If
                dvJigyoshoInfo.Sort = "JigyoshoNumber"
                Dim drv3 As DataRowView
                Dim TJuminzei As Decimal = 0
                Dim TJugyousha As Decimal = 0
                For Each drv3 In dvJigyoshoInfo
                    TJuminzei += NullReplace.NDec(drv3("Juminzei"))         '市町村内住民税総額
                    TJugyousha += NullReplace.NDec(drv3("Jugyoshasu"))      '従事者の数の総数を求める
                Next
                ' JuminzeiFlag is set when one group holds the whole Juminzei total computed by
                ' KenBunkatsuCalc, and it is never cleared for later groups. Example: groups of 50
                ' and 0 against a total of 50 set it on the first group.
                If TJuminzei = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JyuminzeiBunkatuKijyunSoninzu")) Then '住民税の数から1つの事業所の場合
                    JuminzeiFlag = True
                End If
                ' IsNull maps a missing ShikuchosonCode to '', so the shared "131" group finds its
                ' detail row.
                dvC22x02Meisai.RowFilter = JimushoFilter & " AND IsNull(ShikuchosonCode, '')  = '" & key & "' AND MeisaiKbn = '1'"
                If dvC22x02Meisai.Count > 0 Then
                    dvC22x02Meisai.Item(0)("BunkatsuKijunNin") = NullReplace.NDec(dvC22x02Meisai.Item(0)("BunkatsuKijunNin")) + TJuminzei
                End If
                ds.Tables("M_HtsC22x02").Rows(0)("BunkatsuKijunJugyoshaTotal") = NullReplace.NDec(ds.Tables("M_HtsC22x02").Rows(0)("BunkatsuKijunJugyoshaTotal")) + TJuminzei

                dvC20Meisai.RowFilter = JimushoFilter & " AND ShikuchosonCode = '" & key & "'"
                If dvC20Meisai.Count > 0 Then
                    ' Slot 1 gets the first establishment by JigyoshoNumber. Name and address are
                    ' overwritten only while their Kbn flags are False, but the amounts are always
                    ' overwritten.
                    If NullReplace.NBool(dvC20Meisai.Item(0)("JigyoshoName1Kbn")) = False Then
                        dvC20Meisai.Item(0)("JigyoshoName1") = NullReplace.NStr(dvJigyoshoInfo.Item(0)("JigyoshoName"))
                    End If
                    If NullReplace.NBool(dvC20Meisai.Item(0)("JigyoshoAddress1Kbn")) = False Then
                        dvC20Meisai.Item(0)("JigyoshoAddress1") = NullReplace.NStr(dvJigyoshoInfo.Item(0)("Address"))
                    End If
                    dvC20Meisai.Item(0)("JigyoshoShichosonJugyo1") = NullReplace.NDec(dvJigyoshoInfo.Item(0)("Juminzei"))
                    dvC20Meisai.Item(0)("JigyoshoKintowariJugyo1") = NullReplace.NDec(dvJigyoshoInfo.Item(0)("Jugyoshasu"))
                End If
                ' With more than two establishments, slot 2 holds the remainder under the label
                ' "その他": totals of 100 with a first row of 40 give 60. With exactly two, slot 2
                ' takes the second row as is. With one, slot 2 is left untouched.
                If dvJigyoshoInfo.Count > 2 Then
                    If dvC20Meisai.Count > 0 Then
                        If NullReplace.NBool(dvC20Meisai.Item(0)("JigyoshoName2Kbn")) = False Then
                            dvC20Meisai.Item(0)("JigyoshoName2") = "その他"
                        End If
                        If NullReplace.NBool(dvC20Meisai.Item(0)("JigyoshoAddress2Kbn")) = False Then
                            dvC20Meisai.Item(0)("JigyoshoAddress2") = " "
                        End If
                        dvC20Meisai.Item(0)("JigyoshoShichosonJugyo2") = TJuminzei - NullReplace.NDec(dvJigyoshoInfo.Item(0)("Juminzei"))
                        dvC20Meisai.Item(0)("JigyoshoKintowariJugyo2") = TJugyousha - NullReplace.NDec(dvJigyoshoInfo.Item(0)("Jugyoshasu"))
                    End If
                ElseIf dvJigyoshoInfo.Count = 2 Then
                    If dvC20Meisai.Count > 0 Then
                        If NullReplace.NBool(dvC20Meisai.Item(0)("JigyoshoName2Kbn")) = False Then
                            dvC20Meisai.Item(0)("JigyoshoName2") = NullReplace.NStr(dvJigyoshoInfo.Item(1)("JigyoshoName"))
                        End If
                        If NullReplace.NBool(dvC20Meisai.Item(0)("JigyoshoAddress2Kbn")) = False Then
                            dvC20Meisai.Item(0)("JigyoshoAddress2") = NullReplace.NStr(dvJigyoshoInfo.Item(1)("Address"))
                        End If
                        dvC20Meisai.Item(0)("JigyoshoShichosonJugyo2") = NullReplace.NDec(dvJigyoshoInfo.Item(1)("Juminzei"))
                        dvC20Meisai.Item(0)("JigyoshoKintowariJugyo2") = NullReplace.NDec(dvJigyoshoInfo.Item(1)("Jugyoshasu"))
                    End If
                End If
                If dvC20Meisai.Count > 0 Then
                    dvC20Meisai.Item(0)("ShichosonJugyoTotal") = TJuminzei
                    dvC20Meisai.Item(0)("KintowariJugyoTotal") = TJugyousha
                End If
                If dvC22x02Meisai.Count > 0 Then
                    dvC22x02Meisai.Item(0).EndEdit()
                End If
                If dvC20Meisai.Count > 0 Then
                    dvC20Meisai.Item(0).EndEdit()
                End If
            Next
            dvJigyoshoInfo.RowFilter = JimushoFilter & " AND Shurui = 0"

            ' More than one group gives "1", or "2" when some group holds the whole total and no
            ' other municipality has Shurui "1" or "2". A single group, for example only "131"
            ' codes, gives "0".
            If httmp.Keys.Count > 1 Then
                If JuminzeiFlag = True Then
                    If Onaji = False Then
                        ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn") = "2"
                    Else
                        ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn") = "1"
                    End If
                Else
                    ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn") = "1"
                End If

            Else
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn") = "0"
            End If

            ' Every office row of M_HtsC20Meisai receives the same grand total accumulated above.
            dvC20Meisai.RowFilter = JimushoFilter
            Dim drv4 As DataRowView
            For Each drv4 In dvC20Meisai
                drv4("AllJugyoTotal") = NullReplace.NDec(ds.Tables("M_HtsC22x02").Rows(0)("BunkatsuKijunJugyoshaTotal"))
                drv4.EndEdit()
            Next
            Return ds
        End Function
    End Class
End Namespace

' Rebuilds several report tables in the passed DataSet from the rows of M_HtsJigyoshoInfo,
' stamping each generated row with the user context's JimushoID and Komonsaki.NaibuID. Groups are
' found by comparing each source row's ShichosonCode, or a prefix of it, with the neighbouring
' row, so rows meant to share a group must be adjacent in source order. The two list methods copy
' their target table into a working DataSet and mark which rows to keep with added sort and delkbn
' columns. They then clear the original table and refill it through makeRowFromViewRow in sort
' order. The last method sets flags and counts on the first row of M_HtsChihoBasicInfo, reading
' M_HtsC06 and M_HtsC20Meisai as well, and every method returns the same ds instance it received.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

#Region "M_HtsC10"
        ''' <summary>
        ''' M_HtsC10を再計算します。
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function remakeM_HtsC10(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' C10用データテーブルの設定
            Dim dataTable() As String = New String() {"M_HtsC10xSeizo", "M_HtsC10xHiSeizo"}

            ' meisaiNo counts detail rows in the current prefecture group and decides whether a
            ' subtotal is written; it returns to 0 at every group end, including the last row of
            ' each pass.
            Dim meisaiNo As Integer
            ' rowNo is the MeisaiID shared by detail and subtotal rows, so a subtotal consumes a
            ' number; it restarts at 1 for the second pass.
            Dim rowNo As Integer
            Dim todofukenCode As String
            Dim i As Integer

            ' 対象のテーブルを事前にクリアする
            For Each DtName As String In dataTable
                ' Both target tables are emptied first, so the method rebuilds them completely
                ' rather than appending.
                ds.Tables(DtName).Rows.Clear()
            Next

            meisaiNo = 0
            todofukenCode = ""
            i = 0

            ' M_HtsJigyoshoInfoを展開して書き込む
            Dim loopH As Integer = 0
            rowNo = 1
            loopH = 0

            ' The body runs exactly twice (loopH 0 then 1), writing the whole detail and subtotal
            ' set twice with JigyoYoshikiKbn "0" and "1" and overlapping MeisaiID ranges.
            Do
                For i = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                    meisaiNo = meisaiNo + 1
                    Dim drS As DataRow = ds.Tables("M_HtsJigyoshoInfo").Rows(i)
                    todofukenCode = Left(NullReplace.NStr(drS("ShichosonCode")), 2)

                    ' Each source row yields one row in each of the two tables, both carrying the
                    ' same MeisaiID.
                    For Each DtName As String In dataTable
                        Dim drD As DataRow = ds.Tables(DtName).NewRow

                        drD("JimushoID") = UserContext.JimushoID
                        drD("NaibuID") = UserContext.Komonsaki.NaibuID
                        If loopH = 0 Then
                            ' 1回目のループ時
                            drD("JigyoYoshikiKbn") = "0"
                        Else
                            ' 2回目のループ時
                            drD("JigyoYoshikiKbn") = "1"
                        End If

                        drD("MeisaiID") = rowNo
                        drD("MeisaiKbn") = "0"
                        drD("TodofukenCode") = todofukenCode
                        drD("ShikuchosonCode") = NullReplace.NStr(drS("ShichosonCode"))
                        drD("JigyoshoName") = NullReplace.NStr(drS("JigyoshoName"))
                        ' The trimmed municipality name is joined directly to the address with no
                        ' separator before going through Strings.MidB2 with 1 and 80.
                        drD("Address") = Strings.MidB2(NullReplace.NStr(drS("Shichoson")).TrimEnd + NullReplace.NStr(drS("Address")), 1, 80).Value

                        drD("DofukenBunkatsuKijunNin") = NullReplace.NDec(drS("Juminzei"))

                        ' 実際に代入するカラム名はテーブルによる。
                        If DtName = "M_HtsC10xSeizo" Then
                            ' The M_HtsC10xSeizo table takes Jugyoshasu2 and Jigyozei, while the
                            ' other table stores Jigyozei in the Up column and a LimitCheck result
                            ' in the Down column.
                            drD("JigyoBunkatsuKijunJitsu") = NullReplace.NDec(drS("Jugyoshasu2"))
                            drD("JigyoBunkatsuKijun") = NullReplace.NDec(drS("Jigyozei"))
                        Else
                            drD("JigyoBunkatsuKijunUp") = NullReplace.NDec(drS("Jigyozei"))
                            '判定基準判定
                            Dim limitCheck1 As HtsLimitCheckLogic = New HtsLimitCheckLogic()
                            ' A new HtsLimitCheckLogic is created for every source row, and the
                            ' row's Jigyoshosu is passed together with 4.
                            drD("JigyoBunkatsuKijunDown") = limitCheck1.LimitCheck(UserContext, NullReplace.NDec(drS("Jigyoshosu")), 4)
                        End If
                        ' The row is added at once, so the MeisaiKbn step below can reach it as
                        ' the table's last row.
                        ds.Tables(DtName).Rows.Add(drD)
                    Next
                    ' 明細IDの管理
                    rowNo = rowNo + 1

                    ' テーブルエンドか、ブレークしたらデータテーブルに追加する
                    If (i = ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1) OrElse (todofukenCode <> Left(NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i + 1)("ShichosonCode")), 2)) Then
                        ' 2行以上あれば小計を出す
                        If 1 < meisaiNo Then
                            ' This point is reached only at a group end: OrElse reads Rows(i + 1)
                            ' only when a next row exists, and the group ends when that row's
                            ' two-character prefix differs. A subtotal is written only for groups
                            ' of two or more rows. For prefixes 01,01,13 this gives details 1 and
                            ' 2, subtotal 3, then detail 4 with no subtotal.
                            For Each DtName As String In dataTable
                                Dim drD As DataRow = ds.Tables(DtName).NewRow
                                drD("JimushoID") = UserContext.JimushoID
                                drD("NaibuID") = UserContext.Komonsaki.NaibuID
                                If loopH = 0 Then
                                    ' 1回目のループ時
                                    drD("JigyoYoshikiKbn") = "0"
                                Else
                                    ' 2回目のループ時
                                    drD("JigyoYoshikiKbn") = "1"
                                End If
                                drD("MeisaiID") = rowNo
                                drD("TodofukenCode") = todofukenCode
                                ds.Tables(DtName).Rows.Add(drD)
                            Next
                            rowNo = rowNo + 1
                        End If
                        ' 都道府県が変わるたび、データテーブルの最後のMeisaiKbnを1にする
                        For Each DtName As String In dataTable
                            ' The table's last row is the subtotal when one was written, or
                            ' otherwise the group's single detail row; either way its MeisaiKbn
                            ' becomes "1" to mark the group end.
                            Dim drD As DataRow = ds.Tables(DtName).Rows.Item(ds.Tables(DtName).Rows.Count - 1)
                            drD("MeisaiKbn") = "1"
                        Next
                        ' 小計用明細内連番の再設定
                        meisaiNo = 0
                    End If

                Next
                ' 明細IDの再設定
                rowNo = 1
                ' With the condition loopH <= 1, the loop stops after the second pass.
                loopH = loopH + 1
            Loop While loopH <= 1
            Return ds
        End Function
#End Region

#Region "M_HtsC22x02Meisai"
        ''' <summary>
        ''' M_HtsC22x02Meisaiを再計算します。
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function remakeM_HtsC22x02Meisai(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 対象のテーブルを事前にクリアする
            ds.Tables("M_HtsC22x02Meisai").Rows.Clear()

            ' Unlike remakeM_HtsC10, there is a single pass, and a subtotal follows even a one-row
            ' group.
            Dim i As Integer
            Dim rowNo As Integer
            Dim shikuchosonCode As String
            ' M_HtsJigyoshoInfoを展開して書き込む
            rowNo = 1
            ' Codes starting "131" are treated as one combined group that receives one subtotal
            ' per adjacent run of such codes. Any other code gets a subtotal after each run of
            ' identical full ShichosonCode. For 13101, 13102, 01100 this gives details 1 and 2,
            ' ward subtotal 3, detail 4 and subtotal 5.
            For i = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                Dim drS As DataRow = ds.Tables("M_HtsJigyoshoInfo").Rows(i)
                shikuchosonCode = NullReplace.NStr(drS("ShichosonCode"))

                Dim drD As DataRow = ds.Tables("M_HtsC22x02Meisai").NewRow
                drD("JimushoID") = UserContext.JimushoID
                drD("NaibuID") = UserContext.Komonsaki.NaibuID
                drD("MeisaiID") = rowNo
                drD("MeisaiKbn") = "0"
                drD("ShikuchosonCode") = shikuchosonCode
                drD("JigyoshoName") = NullReplace.NStr(drS("JigyoshoName"))
                drD("Address") = NullReplace.NStr(drS("Address"))
                drD("BunkatsuKijunNin") = NullReplace.NDec(drS("Juminzei"))
                ' BunkatsuStandard stays null on detail rows as well as on subtotals.
                drD("BunkatsuStandard") = DBNull.Value
                ds.Tables("M_HtsC22x02Meisai").Rows.Add(drD)
                rowNo = rowNo + 1

                ' 23区の場合
                If Left(shikuchosonCode, 3) = "131" Then
                    ' 23区ブレークの最終行？
                    If i = ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1 OrElse Left(NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i + 1)("ShichosonCode")), 3) <> "131" Then
                        ' 23区小計行出力
                        Dim drD2 As DataRow = ds.Tables("M_HtsC22x02Meisai").NewRow
                        drD2("JimushoID") = UserContext.JimushoID
                        drD2("NaibuID") = UserContext.Komonsaki.NaibuID
                        drD2("MeisaiID") = rowNo
                        drD2("MeisaiKbn") = "1"
                        ' The combined-ward subtotal has no code and a fixed label in Address,
                        ' because it spans several ShichosonCode values.
                        drD2("ShikuchosonCode") = DBNull.Value
                        drD2("JigyoshoName") = DBNull.Value
                        drD2("Address") = "東京都特別区  小計"
                        drD2("BunkatsuKijunNin") = DBNull.Value
                        drD2("BunkatsuStandard") = DBNull.Value
                        ds.Tables("M_HtsC22x02Meisai").Rows.Add(drD2)
                        rowNo = rowNo + 1
                    End If
                ElseIf i = ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1 OrElse NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i + 1)("ShichosonCode")) <> shikuchosonCode Then
                    ' 23区でない場合で、市町村コードブレークしたときの最終行？
                    Dim drD2 As DataRow = ds.Tables("M_HtsC22x02Meisai").NewRow
                    ' Because of OrElse, the next row is read only when it exists. This subtotal
                    ' keeps the run's code and builds its label from the Shichoson of the run's
                    ' last row, drS.
                    drD2("JimushoID") = UserContext.JimushoID
                    drD2("NaibuID") = UserContext.Komonsaki.NaibuID
                    drD2("MeisaiID") = rowNo
                    drD2("MeisaiKbn") = "1"
                    drD2("ShikuchosonCode") = shikuchosonCode
                    drD2("JigyoshoName") = DBNull.Value
                    drD2("Address") = NullReplace.NStr(drS("Shichoson")) + "  小計"
                    drD2("BunkatsuKijunNin") = DBNull.Value
                    drD2("BunkatsuStandard") = DBNull.Value
                    ds.Tables("M_HtsC22x02Meisai").Rows.Add(drD2)
                    rowNo = rowNo + 1
                End If
            Next

            ' Both detail and subtotal rows carry consecutive MeisaiID values starting at 1.
            Return ds
        End Function
#End Region

#Region "M_HtsJigyoListMeisai"
        ''' <summary>
        ''' M_HtsJigyoListMeisaiを再計算します。
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテクスト</param>
        ''' <param name="ds">データテーブル群</param>
        ''' <returns>再構成後のデータテーブル群</returns>
        ''' <remarks></remarks>
        Private Function remakeM_HtsJigyoListMeisai(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim i As Integer
            ' Merge copies the table into a separate DataSet, so the original can be cleared below
            ' while the working rows survive.
            Dim tmpDs As New DataSet
            tmpDs.Merge(ds.Tables("M_HtsJigyoListMeisai"))
            ' 作業用に制約を外し、ソート用・区分用の列を追加する
            tmpDs.Tables("M_HtsJigyoListMeisai").Constraints.Clear()
            ' sort receives the JigyoshoNumber of the source row that caused the prefecture to be
            ' seen, and delkbn marks kept rows as "I" (inserted) or "U" (matched). Existing rows
            ' never marked keep a null delkbn and are dropped later.
            tmpDs.Tables("M_HtsJigyoListMeisai").Columns.Add("sort", GetType(Integer))
            tmpDs.Tables("M_HtsJigyoListMeisai").Columns.Add("delkbn", GetType(String))
            Dim breakStrTodo As String
            Dim dv As DataView = tmpDs.Tables("M_HtsJigyoListMeisai").DefaultView
            ' The sentinel is longer than any two-character prefix, so the first source row always
            ' triggers a lookup.
            breakStrTodo = "DummyString"

            ' M_HtsJigyoshoInfoを展開してソートする
            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows
                ' Lookups happen only when the prefix changes from the previous row. If a
                ' prefecture reappears after another one, the filter finds the row already added
                ' or marked, and its sort is overwritten with the later row's JigyoshoNumber.
                If Not Left(NullReplace.NStr(dr("ShichosonCode")), 2) = breakStrTodo Then
                    breakStrTodo = Left(NullReplace.NStr(dr("ShichosonCode")), 2)
                    ' JimushoID is compared as a quoted string and NaibuID unquoted, and the
                    ' filter selects at most the rows of this office, client and prefecture.
                    dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND TodofukenCode = '" & breakStrTodo & "'"

                    ' 該当行が存在しない場合、行を追加する
                    If dv.Count <= 0 Then
                        ' A prefecture with no existing list row gets a new row whose amounts are
                        ' null and whose Raikiyotei flags are False.
                        Dim drNew As DataRow = tmpDs.Tables("M_HtsJigyoListMeisai").NewRow
                        drNew("sort") = NullReplace.NInt(dr("JigyoshoNumber"))
                        drNew("delkbn") = "I"

                        drNew("JimushoID") = UserContext.JimushoID
                        drNew("NaibuID") = UserContext.Komonsaki.NaibuID
                        ' MeisaiID 0 is a placeholder; the final numbering happens after sorting.
                        drNew("MeisaiID") = 0
                        drNew("TodofukenCode") = breakStrTodo
                        drNew("TodofukenName") = NullReplace.NStr(dr("Todoufuken"))
                        ' NULLで書き込み
                        drNew("JigyoNofuGaku") = DBNull.Value
                        drNew("JigyoChukanNofu") = DBNull.Value
                        drNew("JigyoShinkokuNofuUp") = DBNull.Value
                        drNew("JigyoShinkokuNofuDown") = DBNull.Value
                        drNew("JigyoMikomiNofu") = DBNull.Value
                        drNew("JigyoSashihikiNofuUp") = DBNull.Value
                        drNew("JigyoSashihikiNofuDown") = DBNull.Value
                        drNew("JigyoRaikiyoteiNofu") = DBNull.Value
                        drNew("JigyoRaikiyoteiNofuKbn") = False
                        drNew("HojinNofuGaku") = DBNull.Value
                        drNew("HojinChukanNofu") = DBNull.Value
                        drNew("HojinShinkokuNofuUp") = DBNull.Value
                        drNew("HojinShinkokuNofuDown") = DBNull.Value
                        drNew("HojinMikomiNofu") = DBNull.Value
                        drNew("HojinSashihikiNofuUp") = DBNull.Value
                        drNew("HojinSashihikiNofuDown") = DBNull.Value
                        drNew("HojinRaikiyoteiNofu") = DBNull.Value
                        drNew("HojinRaikiyoteiNofuKbn") = False
                        drNew("KintoNofuGaku") = DBNull.Value
                        drNew("KintoChukanNofu") = DBNull.Value
                        drNew("KintoShinkokuNofuUp") = DBNull.Value
                        drNew("KintoShinkokuNofuDown") = DBNull.Value
                        drNew("KintoMikomiNofu") = DBNull.Value
                        drNew("KintoSashihikiNofuUp") = DBNull.Value
                        drNew("KintoSashihikiNofuDown") = DBNull.Value
                        drNew("KintoRaikiyoteiNofu") = DBNull.Value
                        drNew("KintoRaikiyoteiNofuKbn") = False
                        drNew("DofuNofuGaku") = DBNull.Value
                        drNew("DofuChukanNofu") = DBNull.Value
                        drNew("DofuShinkokuNofuUp") = DBNull.Value
                        drNew("DofuShinkokuNofuDown") = DBNull.Value
                        drNew("DofuMikomiNofu") = DBNull.Value
                        drNew("DofuSashihikiNofuUp") = DBNull.Value
                        drNew("DofuSashihikiNofuDown") = DBNull.Value
                        drNew("DofuRaikiyoteiNofu") = DBNull.Value
                        drNew("JigyoDofuNofuGaku") = DBNull.Value
                        drNew("JigyoDofuChukanNofu") = DBNull.Value
                        drNew("JigyoDofuShinkokuNofuUp") = DBNull.Value
                        drNew("JigyoDofuShinkokuNofuDown") = DBNull.Value
                        drNew("JigyoDofuMikomiNofu") = DBNull.Value
                        drNew("JigyoDofuSashihikiNofuUp") = DBNull.Value
                        drNew("JigyoDofuSashihikiNofuDown") = DBNull.Value
                        drNew("JigyoDofuRaikiyoteiNofu") = DBNull.Value

                        ' The added row now matches the current RowFilter, so a later return of
                        ' the same prefix finds it through dv(0).
                        tmpDs.Tables("M_HtsJigyoListMeisai").Rows.Add(drNew)
                    Else
                        ' 行が存在する場合
                        dv(0)("sort") = NullReplace.NInt(dr("JigyoshoNumber"))
                        ' Only the first matching view row is marked, so any further existing rows
                        ' for the same prefecture keep a null delkbn and are dropped.
                        dv(0)("delkbn") = "U"
                        ' EndEdit commits the edits made through the DataRowView.
                        dv(0).EndEdit()
                    End If
                End If
            Next

            ' 初期データの不要な行を取り除く
            dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' The view now holds only marked rows in ascending sort order.
            dv.Sort = "sort"

            ' もとのデータテーブルをクリア
            ds.Tables("M_HtsJigyoListMeisai").Rows.Clear()

            ' The original table has already been emptied, but dv reads from tmpDs and is not
            ' affected. For prefecture 13 with JigyoshoNumber 5 and prefecture 01 with
            ' JigyoshoNumber 2, 01 gets MeisaiID 1 and 13 gets MeisaiID 2.
            i = 1
            For Each rowView As DataRowView In dv
                rowView("MeisaiID") = i
                i = i + 1
                Dim tmpDr As DataRow = ds.Tables("M_HtsJigyoListMeisai").NewRow
                ' The row stored is whatever makeRowFromViewRow returns when given the new row,
                ' the target table's columns and the view row.
                tmpDr = makeRowFromViewRow(tmpDr, ds.Tables("M_HtsJigyoListMeisai").Columns, rowView)
                ds.Tables("M_HtsJigyoListMeisai").Rows.Add(tmpDr)
            Next

            Return ds
        End Function
#End Region

#Region "M_HtsShityoListMeisai"
        ''' <summary>
        ''' M_HtsShityoListMeisaiを再計算します。
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテクスト</param>
        ''' <param name="ds">データテーブル群</param>
        ''' <returns>再構成後のデータテーブル群</returns>
        ''' <remarks></remarks>
        Private Function remakeM_HtsShityoListMeisai(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim i As Integer
            Dim breakStrShichoson As String
            Dim tmpDs As New DataSet
            ' The same rebuild pattern as remakeM_HtsJigyoListMeisai is used, keyed on the full
            ' ShichosonCode instead of the prefecture prefix.
            tmpDs.Merge(ds.Tables("M_HtsShityoListMeisai"))
            ' 作業用に制約を外し、ソート用・区分用の列を追加する
            tmpDs.Tables("M_HtsShityoListMeisai").Constraints.Clear()
            tmpDs.Tables("M_HtsShityoListMeisai").Columns.Add("sort", GetType(Integer))
            tmpDs.Tables("M_HtsShityoListMeisai").Columns.Add("delkbn", GetType(String))
            Dim dv As DataView = tmpDs.Tables("M_HtsShityoListMeisai").DefaultView
            breakStrShichoson = "DummyString"

            ' M_HtsJigyoshoInfoを展開してソートする
            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows
                ' Ward codes starting "131" are skipped entirely. They get no list row, and
                ' existing rows for them keep a null delkbn and are removed.
                If Not Left(NullReplace.NStr(dr("ShichosonCode")), 3) = "131" Then
                    ' Skipped ward rows leave breakStrShichoson unchanged. For 01100, 13101,
                    ' 01100, the second 01100 equals the stored code and is not looked up again.
                    If Not NullReplace.NStr(dr("ShichosonCode")) = breakStrShichoson Then

                        breakStrShichoson = NullReplace.NStr(dr("ShichosonCode"))
                        ' The filter matches on ShichosonCode, with the same office and client
                        ' conditions as the prefecture list.
                        dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND ShichosonCode = '" & breakStrShichoson & "'"

                        If dv.Count <= 0 Then
                            ' 該当行が存在しない場合
                            Dim drNew As DataRow = tmpDs.Tables("M_HtsShityoListMeisai").NewRow
                            ' sort is taken from the first source row of the run, and only a later
                            ' non-adjacent repeat of the code changes it.
                            drNew("sort") = NullReplace.NInt(dr("JigyoshoNumber"))
                            drNew("delkbn") = "I"

                            drNew("JimushoID") = UserContext.JimushoID
                            drNew("NaibuID") = UserContext.Komonsaki.NaibuID
                            ' データ無の行を追加
                            drNew("MeisaiID") = 0
                            drNew("ShichosonCode") = breakStrShichoson
                            drNew("TodofukenName") = NullReplace.NStr(dr("Todoufuken"))
                            drNew("ShichosonName") = NullReplace.NStr(dr("Shichoson"))

                            drNew("HojinNofuGaku") = DBNull.Value
                            drNew("HojinChukanNofu") = DBNull.Value
                            drNew("HojinShinkokuNofuUp") = DBNull.Value
                            drNew("HojinShinkokuNofuDown") = DBNull.Value
                            drNew("HojinMikomiNofu") = DBNull.Value
                            drNew("HojinSashihikiNofuUp") = DBNull.Value
                            drNew("HojinSashihikiNofuDown") = DBNull.Value
                            drNew("HojinRaikiyoteiNofu") = DBNull.Value
                            drNew("HojinRaikiyoteiNofuKbn") = False
                            drNew("KintoNofuGaku") = DBNull.Value
                            drNew("KintoChukanNofu") = DBNull.Value
                            drNew("KintoShinkokuNofuUp") = DBNull.Value
                            drNew("KintoShinkokuNofuDown") = DBNull.Value
                            drNew("KintoMikomiNofu") = DBNull.Value
                            drNew("KintoSashihikiNofuUp") = DBNull.Value
                            drNew("KintoSashihikiNofuDown") = DBNull.Value
                            drNew("KintoRaikiyoteiNofu") = DBNull.Value
                            drNew("KintoRaikiyoteiNofuKbn") = False
                            drNew("ShichosonNenzei") = DBNull.Value
                            drNew("ShichosonChukanNofu") = DBNull.Value
                            drNew("ShichosonShinkokuNofuUp") = DBNull.Value
                            drNew("ShichosonShinkokuNofuDown") = DBNull.Value
                            drNew("ShichosonMikomiNofu") = DBNull.Value
                            drNew("ShichosonSashihikiNofuUp") = DBNull.Value
                            drNew("ShichosonSashihikiNofuDown") = DBNull.Value
                            drNew("ShichosonRaikiyoteiNofu") = DBNull.Value

                            tmpDs.Tables("M_HtsShityoListMeisai").Rows.Add(drNew)
                        Else
                            ' 該当行が存在する場合
                            dv(0)("sort") = NullReplace.NInt(dr("JigyoshoNumber"))
                            dv(0)("delkbn") = "U"
                            dv(0).EndEdit()
                        End If
                    End If
                End If
            Next

            ' 初期データの不要な行を取り除く
            dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' Ties in sort are left to the DataView's ordering.
            dv.Sort = "sort"

            ' もとのデータテーブルをクリア
            ds.Tables("M_HtsShityoListMeisai").Rows.Clear()

            i = 1
            For Each rowView As DataRowView In dv
                ' The new MeisaiID is written into the working view row before it is handed on, so
                ' the rebuilt table is numbered from 1 in sort order.
                rowView("MeisaiID") = i
                i = i + 1
                Dim tmpDr As DataRow = ds.Tables("M_HtsShityoListMeisai").NewRow
                tmpDr = makeRowFromViewRow(tmpDr, ds.Tables("M_HtsShityoListMeisai").Columns, rowView)
                ds.Tables("M_HtsShityoListMeisai").Rows.Add(tmpDr)
            Next

            Return ds
        End Function
#End Region

#Region "M_HtsChihoBasicInfo"
        ''' <summary>
        ''' M_HtsChihoBasicInfoを再計算します。
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function remakeM_HtsChihoBasicInfo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' The flag becomes "1" when two adjacent source rows share a municipality key, and all
            ' codes starting "131" count as the single key "131".
            Dim shityoBunkatsuKbn As String = "0"
            Dim breakStrShichoson As String = "DummyString"

            ' M_HtsJigyoshoInfoを展開して判定する
            For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows
                ' 区の場合
                If Left(NullReplace.NStr(dr("ShichosonCode")), 3) = "131" Then
                    ' Only adjacency is checked. 13101, 13102 sets "1", but 01100, 13101, 01100
                    ' leaves "0", because the ward row replaces the stored key.
                    If breakStrShichoson = "131" Then
                        ' 2行目でもある場合
                        shityoBunkatsuKbn = "1"
                        ' The scan stops at the first repeat, since the flag cannot change back.
                        Exit For
                    Else
                        breakStrShichoson = "131"
                    End If
                Else
                    ' 市町村の場合
                    If NullReplace.NStr(dr("ShichosonCode")) = breakStrShichoson Then
                        ' 2行目でもある場合
                        shityoBunkatsuKbn = "1"
                        Exit For
                    Else
                        ' The full code becomes the key to compare against the next row.
                        breakStrShichoson = NullReplace.NStr(dr("ShichosonCode"))
                    End If
                End If
            Next

            'M_HtsChihoBasicInfoをデータテーブルに追加
            If ds.Tables("M_HtsChihoBasicInfo").Rows.Count <= 0 Then
                ' A default row is created only when the table is empty; otherwise only Rows(0) is
                ' updated below, and its other columns are left as they were.
                Dim dr As DataRow = ds.Tables("M_HtsChihoBasicInfo").NewRow
                dr("JimushoID") = UserContext.JimushoID
                dr("NaibuID") = UserContext.Komonsaki.NaibuID

                dr("ShotokuToukiKojoGakuKbn") = False
                dr("ShinkokuEnchoJigyoKbn") = False
                dr("ShinkokuEnchoHojinKbn") = False
                dr("YokukiChukanShinkokuKbn") = False
                dr("ChoshuYuyoTekiyoKbn") = False
                dr("KokugaiKanrenshaKbn") = False
                dr("AddressOutputKbn") = "0"
                dr("DaihyoshaNameOutputKbn") = "0"
                dr("KeiriSekininshaOutputKbn") = "0"
                ' This initial True is always overwritten by the Juminzei check below.
                dr("ChihoForeignZeiChohyoKbn") = True
                dr("TodofukenBunkatukbn") = "0"
                dr("ShichosonBunkatukbn") = "0"
                ds.Tables("M_HtsChihoBasicInfo").Rows.Add(dr)
            End If

            ' The flag is True only when the Juminzei sum over rows whose ShichosonCode starts
            ' with "13" exceeds 0. For Juminzei values 3 and 0, the sum 3 gives True.
            If 0 < NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", "ShichosonCode LIKE '13%'")) Then
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ChihoForeignZeiChohyoKbn") = True
            Else
                ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ChihoForeignZeiChohyoKbn") = False
            End If
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn") = shityoBunkatsuKbn
            ' RokugoKensu, NijyugoKensu and JgyosyoKensu store the current row counts of M_HtsC06,
            ' M_HtsC20Meisai and M_HtsJigyoshoInfo. Any method that changes those tables must run
            ' before this one for the counts to match.
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("RokugoKensu") = ds.Tables("M_HtsC06").Rows.Count
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NijyugoKensu") = ds.Tables("M_HtsC20Meisai").Rows.Count
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyosyoKensu") = ds.Tables("M_HtsJigyoshoInfo").Rows.Count
            Return ds
        End Function
#End Region

    End Class
End Namespace

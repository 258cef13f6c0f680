' Rebuilds the per-prefecture table M_HtsC06x14 so that it holds one row for each prefecture that
' has a main office row (ShuJigyoshoKbn True), in office-number order. The work is done on a
' merged copy with two helper columns, sort and delkbn. Each prefecture that qualifies either gets
' a new row marked "I" with blank amounts, or keeps its existing row with its values, marked "U".
' Rows that never get a mark are dropped, because the input table is cleared and refilled from the
' marked, sorted view, and the same input DataSet is returned.
Option Explicit On
Option Strict Off

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports System
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess.SqlAccess
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.BusinessLogic

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsJigyoshoInfoClosingLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 事業所情報マスターによるデータ生成
    ''' </summary>
    ''' <param name="UserContext">認証情報</param>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function remakeM_HtsC06x14(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Merge copies the table into a separate DataSet, so the helper columns and any new rows
        ' stay out of ds until the copy-back at the end.
        Dim ret As New DataSet
        ret.Merge(ds.Tables("M_HtsC06x14"))
        '作業用カラム追加
        ret.Tables("M_HtsC06x14").Columns.Add("sort", GetType(Integer))
        ' delkbn stays DBNull for any row that no main office matches, and the final filter relies
        ' on that to discard the row.
        ret.Tables("M_HtsC06x14").Columns.Add("delkbn", GetType(String))

        Dim dv As DataView = ret.Tables("M_HtsC06x14").DefaultView
        Dim wkstr As String = ""
        If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 Then
            If NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shurui")) = "0" Then
                wkstr = NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shichoson")).TrimEnd & NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Address"))
            End If
        End If
        'データセットから参照し使い回す値は基本データ記憶領域へ取得しておく

        Dim wkTodo As String = "DummyString"
        ' Only main-office rows are walked, and the first one found for a prefecture decides the
        ' sort value of that prefecture's row.
        For Each dr As DataRow In ds.Tables("M_HtsJigyoshoInfo").Select("ShuJigyoshoKbn = 'True'")
            ' The first two characters of ShichosonCode are the prefecture key, e.g. "13101" gives
            ' "13". Only a repeat in consecutive rows is skipped here; for an order like 13, 27,
            ' 13, the second 13 is caught by the view check and left unchanged.
            If Left(NStr(dr.Item("ShichosonCode")), 2) <> wkTodo Then
                wkTodo = Left(NStr(dr.Item("ShichosonCode")), 2)

                ' NaibuID is left unquoted so it compares as a number, while the office ID and the
                ' prefecture code are quoted as strings.
                dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID _
                            & " AND TodofukenCode = '" & wkTodo & "'"
                ' With no row yet for this office, client and prefecture, a new one is added with
                ' sort taken from the office number, every amount set to DBNull and every rate
                ' flag set to False.
                If dv.Count <= 0 Then
                    Dim Row_add As DataRow = ret.Tables("M_HtsC06x14").NewRow()
                    Row_add.Item("sort") = NInt(dr.Item("JigyoshoNumber"))
                    Row_add("delkbn") = "I"
                    Row_add("JimushoID") = UserContext.JimushoID
                    Row_add("NaibuID") = UserContext.Komonsaki.NaibuID
                    Row_add("TodofukenCode") = wkTodo
                    Row_add("TodofukenName") = NStr(dr.Item("Todoufuken"))
                    Row_add("ShotokuGakuTotal") = DBNull.Value
                    Row_add("Nen400ikaShotokuwari") = DBNull.Value

                    '作業用　基本データ記憶変数
                    Dim wkTos_hojinkbn As String = NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn"))      '法人区分
                    Dim wkShihonkin As Decimal = NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin"))    '資本金
                    Dim wkIppanShisan As Boolean = NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("FutsuHojinIppanShadanKbn"))  '一般
                    Dim wkSeisanHojinKbn As String = NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn"))
                    Dim wkHtsB010_KaisanShihonkin As Decimal = NDec(ds.Tables("M_HtsB010Common").Rows(0).Item("KaisanShihonkin"))  '解散時資本金

                    Row_add("Nen400ikaZeiritsu") = DBNull.Value
                    Row_add("Nen400ikaZeiritsuKbn") = False
                    Row_add("Nen400ikaKijunhojin") = DBNull.Value
                    Row_add("Nen800ikaShotokuwari") = DBNull.Value
                    Row_add("Nen800ikaZeiritsu") = DBNull.Value
                    Row_add("Nen800ikaZeiritsuKbn") = False
                    Row_add("Nen800ikaKijunhojin") = DBNull.Value
                    Row_add("Nen800ChoShotokuwari") = DBNull.Value
                    Row_add("Nen800ChoZeiritsu") = DBNull.Value
                    Row_add("Nen800ChoZeiritsuKbn") = False
                    Row_add("Nen800ChoKijunhojin") = DBNull.Value
                    Row_add("ShotokuwariTotal") = DBNull.Value
                    Row_add("KijunhojinTotal") = DBNull.Value
                    Row_add("KeigenShotokuwari") = DBNull.Value
                    Row_add("KeigenZeiritsu") = DBNull.Value   '軽減税率
                    Row_add("KeigenZeiritsuKbn") = False   '軽減税率 区分
                    Row_add("KeigenKijunhojin") = DBNull.Value
                    Row_add("ShunyugakuTotal") = DBNull.Value
                    Row_add("ShunyugakuShunyuwari") = DBNull.Value
                    Row_add("ShunyugakuZeiritsu") = DBNull.Value
                    Row_add("ShunyugakuKijunhojin") = DBNull.Value
                    Row_add("JigyoShunyugakuTotal") = DBNull.Value
                    Row_add("JigyoShunyugakuShunyuwari") = DBNull.Value
                    Row_add("JigyoShunyugakuZeiritsu") = DBNull.Value
                    Row_add("JigyoShunyugakuZeiritsuKbn") = False
                    Row_add("JigyoShunyugakuKijunhojin") = DBNull.Value

                    ret.Tables("M_HtsC06x14").Rows.Add(Row_add)
                Else
                    ' An existing row keeps its values. Only the sort and the mark are set, once.
                    If IsDBNull(dv(0).Item("delkbn")) Then
                        dv(0).Item("sort") = NInt(dr.Item("JigyoshoNumber"))
                        dv(0).Item("delkbn") = "U"
                        ' EndEdit commits the change made through the DataRowView before the next
                        ' loop pass resets RowFilter.
                        dv(0).EndEdit()
                    End If
                End If
            End If
        Next

        ' Isnull swaps DBNull for a marker, so only rows given "I" or "U" in the loop pass; a
        ' prefecture whose main office has gone keeps a null delkbn and is left out.
        dv.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
        dv.Sort = "sort"
        ' Rows.Clear removes the rows outright rather than marking them Deleted, and the table is
        ' then refilled from the view in sort order.
        ds.Tables("M_HtsC06x14").Rows.Clear()
        For Each drv As DataRowView In dv
            Dim dr As DataRow = ds.Tables("M_HtsC06x14").NewRow()
            ' Each new row is built against the input table's columns from a view row of the
            ' working copy.
            dr = makeRowFromViewRow(dr, ds.Tables("M_HtsC06x14").Columns, drv)
            ds.Tables("M_HtsC06x14").Rows.Add(dr)
        Next

        ' The input DataSet is returned with its table replaced; ret serves only as a working
        ' copy.
        Return ds

    End Function

End Class
End Namespace

' Computes or blanks the totals of a two-part detail form held in a DataSet. It does this once for
' rows whose JigyoYoshikiKbn is "0" and once for rows whose value is "1". CalcControl and
' CalcBeppyo both run Calc and then Calc_3go. Each pass takes its header row from
' M_HtsC06x05x03x02 and reads flags from the first row of M_HtsBasicInfo. It then either empties
' the section through CalcC06x05x03x02_Clear or sums the detail amounts into that header row. The
' DataSet is changed in place and is also returned.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("1.5.0")>
    Public Class HtsC06x05x03x02CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コントロール明細計算
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc works only on rows of the "0" section and Calc_3go only on rows of the "1"
            ' section. Neither reads what the other writes, so swapping these two calls does not
            ' change the result.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 別票計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Runs the same two passes as CalcControl, so both entry points leave the same DataSet
            ' in the same state.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim mhtsc06x05x03x02_row As DataRow
            ' Takes the first header row whose JigyoYoshikiKbn reads as "0". The writes below
            ' index this row directly, so the DataSet must hold such a row.
            mhtsc06x05x03x02_row = _
                (From r As DataRow In ds.Tables("M_HtsC06x05x03x02") _
                        Where NStr(r("JigyoYoshikiKbn")) = "0" _
                ).FirstOrDefault

            ' When DenkiKyokyuGyoKbn in the first basic-info row is set, the "0" section is
            ' emptied instead of summed, whatever GaikeiKazeiKbn says.
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                CalcC06x05x03x02_Clear(mhtsc06x05x03x02_row, ds, 0)
            Else
                ' When GaikeiKazeiKbn is not set, nothing is written, so the header totals keep
                ' whatever values they already held.
                If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                    Dim hakenmotoShiharaiTotal As Decimal : hakenmotoShiharaiTotal = 0
                    Dim hakensakiRodoHoshuKyuyoTotal As Decimal : hakensakiRodoHoshuKyuyoTotal = 0
                    Dim hakensakiShiharaiTotal As Decimal : hakensakiShiharaiTotal = 0

                    Dim mhtsc06x05x03x02hihakenmeisai_row As DataRow
                    ' Only detail rows of the same section are summed, and the MeisaiID sort order
                    ' has no effect on the sum. For example, HakenmotoShiharaiGaku values of 100
                    ' and 250 give a total of 350; with no matching rows the total stays 0.
                    For Each mhtsc06x05x03x02hihakenmeisai_row In ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")

                        hakenmotoShiharaiTotal += NDec(mhtsc06x05x03x02hihakenmeisai_row("HakenmotoShiharaiGaku"))

                    Next

                    Dim mhtsc06x05x03x02hakenmeisai_row As DataRow
                    ' One loop over the same detail rows builds two separate totals, one for each
                    ' amount column.
                    For Each mhtsc06x05x03x02hakenmeisai_row In ds.Tables("M_HtsC06x05x03x02HakenMeisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")

                        hakensakiRodoHoshuKyuyoTotal += NDec(mhtsc06x05x03x02hakenmeisai_row("HakensakiRodoHoshuKyuyoGaku"))
                        hakensakiShiharaiTotal += NDec(mhtsc06x05x03x02hakenmeisai_row("HakensakiShiharaiGaku"))

                    Next

                    ' The totals are written only after both loops finish, so an exception while
                    ' reading a detail row leaves the header row as it was.
                    mhtsc06x05x03x02_row("HakenmotoShiharaiTotal") = hakenmotoShiharaiTotal
                    mhtsc06x05x03x02_row("HakensakiRodoHoshuKyuyoTotal") = hakensakiRodoHoshuKyuyoTotal
                    mhtsc06x05x03x02_row("HakensakiShiharaiTotal") = hakensakiShiharaiTotal

                End If
            End If

            Return ds

        End Function

        ''' <summary>
        ''' 計算処理3号
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim mhtsc06x05x03x02_row As DataRow
            mhtsc06x05x03x02_row = _
                (From r As DataRow In ds.Tables("M_HtsC06x05x03x02") _
                        Where NStr(r("JigyoYoshikiKbn")) = "1" _
                ).FirstOrDefault

            ' The "1" section is emptied whenever the basic-info JigyoYoshikiKbn reads "0". Unlike
            ' Calc, this pass does not check DenkiKyokyuGyoKbn.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                CalcC06x05x03x02_Clear(mhtsc06x05x03x02_row, ds, 1)
            Else
                ' Otherwise the same summing as in Calc runs, limited to detail rows with
                ' JigyoYoshikiKbn '1' and written to the "1" header row.
                If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                    Dim hakenmotoShiharaiTotal As Decimal : hakenmotoShiharaiTotal = 0
                    Dim hakensakiRodoHoshuKyuyoTotal As Decimal : hakensakiRodoHoshuKyuyoTotal = 0
                    Dim hakensakiShiharaiTotal As Decimal : hakensakiShiharaiTotal = 0

                    Dim mhtsc06x05x03x02hihakenmeisai_row As DataRow
                    For Each mhtsc06x05x03x02hihakenmeisai_row In ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")

                        hakenmotoShiharaiTotal += NDec(mhtsc06x05x03x02hihakenmeisai_row("HakenmotoShiharaiGaku"))

                    Next

                    Dim mhtsc06x05x03x02hakenmeisai_row As DataRow
                    For Each mhtsc06x05x03x02hakenmeisai_row In ds.Tables("M_HtsC06x05x03x02HakenMeisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")

                        hakensakiRodoHoshuKyuyoTotal += NDec(mhtsc06x05x03x02hakenmeisai_row("HakensakiRodoHoshuKyuyoGaku"))
                        hakensakiShiharaiTotal += NDec(mhtsc06x05x03x02hakenmeisai_row("HakensakiShiharaiGaku"))

                    Next

                    mhtsc06x05x03x02_row("HakenmotoShiharaiTotal") = hakenmotoShiharaiTotal
                    mhtsc06x05x03x02_row("HakensakiRodoHoshuKyuyoTotal") = hakensakiRodoHoshuKyuyoTotal
                    mhtsc06x05x03x02_row("HakensakiShiharaiTotal") = hakensakiShiharaiTotal

                End If
            End If

            Return ds

        End Function

        ''' <summary>
        ''' C06x05x03x02クリア処理
        ''' </summary>
        ''' <param name="row">対象行</param>
        ''' <param name="jigyoYoshikiKbn">事業場様式区分</param>
        Private Sub CalcC06x05x03x02_Clear(ByVal row As DataRow, ByVal ds As DataSet, ByVal jigyoYoshikiKbn As Integer)
            ' Setting DBNull rather than 0 leaves the three header totals empty instead of zero.
            row("HakenmotoShiharaiTotal") = DBNull.Value
            row("HakensakiRodoHoshuKyuyoTotal") = DBNull.Value
            row("HakensakiShiharaiTotal") = DBNull.Value

            Dim mhtsc06x05x03x02hihakenmeisai_row As DataRow
            ' The integer becomes the quoted filter text, so 1 gives "JigyoYoshikiKbn = '1'" and
            ' only that section's rows are touched. The rows stay in the table, with
            ' JigyoYoshikiKbn and MeisaiID unchanged.
            For Each mhtsc06x05x03x02hihakenmeisai_row In ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Select("JigyoYoshikiKbn = '" & jigyoYoshikiKbn.ToString & "'", "MeisaiID")
                mhtsc06x05x03x02hihakenmeisai_row("HakenmotoName") = DBNull.Value
                mhtsc06x05x03x02hihakenmeisai_row("HakenmotoAddress") = DBNull.Value
                mhtsc06x05x03x02hihakenmeisai_row("HakenmotoShiharaiGaku") = DBNull.Value
                mhtsc06x05x03x02hihakenmeisai_row("HakenmotoRodoNin") = DBNull.Value
                mhtsc06x05x03x02hihakenmeisai_row("HakenmotoRodoTime") = DBNull.Value
                mhtsc06x05x03x02hihakenmeisai_row("HakenmotoBiko2") = DBNull.Value
            Next

            Dim mhtsc06x05x03x02hakenmeisai_row As DataRow
            ' Name, address, both amounts, headcount, time and note are all emptied, so the
            ' entered detail is wiped and not only the totals.
            For Each mhtsc06x05x03x02hakenmeisai_row In ds.Tables("M_HtsC06x05x03x02HakenMeisai").Select("JigyoYoshikiKbn = '" & jigyoYoshikiKbn.ToString & "'", "MeisaiID")
                mhtsc06x05x03x02hakenmeisai_row("HakensakiName") = DBNull.Value
                mhtsc06x05x03x02hakenmeisai_row("HakensakiAddress") = DBNull.Value
                mhtsc06x05x03x02hakenmeisai_row("HakensakiRodoHoshuKyuyoGaku") = DBNull.Value
                mhtsc06x05x03x02hakenmeisai_row("HakensakiShiharaiGaku") = DBNull.Value
                mhtsc06x05x03x02hakenmeisai_row("HakensakiRodoNin") = DBNull.Value
                mhtsc06x05x03x02hakenmeisai_row("HakensakiRodoTime") = DBNull.Value
                mhtsc06x05x03x02hakenmeisai_row("Biko") = DBNull.Value
            Next

        End Sub

    End Class
End Namespace

' Sums ShiharaiChinshakuGaku and UketoriChinshakuGaku detail amounts into a header row and stores
' their difference. It does this separately for the JigyoYoshikiKbn "0" section and the "1"
' section. CalcControl and CalcBeppyo each run Calc and then Calc_3go. Each pass looks up its
' header row in M_HtsC06x05x05 and reads flags from the first M_HtsBasicInfo row. It then either
' empties the section through CalcC06x05x05_Clear or walks the ShiharaiMeisai and UketoriMeisai
' tables. The difference is not allowed to go below zero unless
' HtsOtherCalcLogic.GetTokuteiNaikokuHojinKbn returns True. All changes are made to the passed
' DataSet, which is also returned.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("1.5.0")>
    Public Class HtsC06x05x05CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コントロール明細計算
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc fills the "0" section and Calc_3go the "1" section, and each writes only rows
            ' carrying its own JigyoYoshikiKbn.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 別票計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Runs the same two passes as CalcControl, so both entry points yield the same result.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim mhtsc06x05x05_row As DataRow
            ' Picks the first header row for section "0". Every write below indexes it directly,
            ' so such a row must exist.
            mhtsc06x05x05_row = _
                (From r As DataRow In ds.Tables("M_HtsC06x05x05") _
                        Where NStr(r("JigyoYoshikiKbn")) = "0" _
                ).FirstOrDefault

            ' When DenkiKyokyuGyoKbn is set on the first basic-info row, the "0" section is
            ' emptied and GaikeiKazeiKbn is not consulted.
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                CalcC06x05x05_Clear(mhtsc06x05x05_row, ds, 0)
            Else
                ' Without GaikeiKazeiKbn, neither branch writes anything, so existing totals
                ' remain as they were.
                If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                    Dim shiharaiChinshakuTotal As Decimal : shiharaiChinshakuTotal = 0
                    Dim uketoriChinshakuTotal As Decimal : uketoriChinshakuTotal = 0

                    Dim mhtsc06x05x05shiharaimeisai_row As DataRow
                    ' For example, ShiharaiChinshakuGaku values of 1000 and 200 give a total of
                    ' 1200. The MeisaiID ordering does not affect the sum.
                    For Each mhtsc06x05x05shiharaimeisai_row In ds.Tables("M_HtsC06x05x05ShiharaiMeisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")

                        shiharaiChinshakuTotal += NDec(mhtsc06x05x05shiharaimeisai_row("ShiharaiChinshakuGaku"))

                    Next

                    ' Stored before the second loop because the difference is computed from the
                    ' values written back to the row.
                    mhtsc06x05x05_row("ShiharaiChinshakuTotal") = shiharaiChinshakuTotal

                    Dim mhtsc06x05x05uketorimeisai_row As DataRow
                    For Each mhtsc06x05x05uketorimeisai_row In ds.Tables("M_HtsC06x05x05UketoriMeisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")

                        uketoriChinshakuTotal += NDec(mhtsc06x05x05uketorimeisai_row("UketoriChinshakuGaku"))

                    Next

                    mhtsc06x05x05_row("UketoriChinshakuTotal") = uketoriChinshakuTotal
                    ' With 1200 on the Shiharai side and 1500 on the Uketori side, this gives
                    ' -300.
                    mhtsc06x05x05_row("SashihikiChinshakuTotal") = _
                         NDec(mhtsc06x05x05_row("ShiharaiChinshakuTotal")) - NDec(mhtsc06x05x05_row("UketoriChinshakuTotal"))

                    ' A fresh HtsOtherCalcLogic is constructed for each pass.
                    Dim otherCalc As New HtsOtherCalcLogic()

                    ' When GetTokuteiNaikokuHojinKbn returns False, -300 becomes 0. When it
                    ' returns True, the negative value is kept. Differences of zero or more are
                    ' left unchanged either way.
                    If Not otherCalc.GetTokuteiNaikokuHojinKbn(UserContext, ds) Then
                        If NDec(mhtsc06x05x05_row("SashihikiChinshakuTotal")) < 0 Then
                            mhtsc06x05x05_row("SashihikiChinshakuTotal") = 0
                        End If
                    End If

                End If
            End If

            Return ds

        End Function

        ''' <summary>
        ''' 計算処理3号
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim mhtsc06x05x05_row As DataRow
            mhtsc06x05x05_row = _
                (From r As DataRow In ds.Tables("M_HtsC06x05x05") _
                        Where NStr(r("JigyoYoshikiKbn")) = "1" _
                ).FirstOrDefault

            ' The "1" section is emptied whenever the basic-info JigyoYoshikiKbn reads "0". Unlike
            ' Calc, this pass ignores DenkiKyokyuGyoKbn.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                CalcC06x05x05_Clear(mhtsc06x05x05_row, ds, 1)
            Else
                ' Otherwise the same summing, subtraction and floor as in Calc run, restricted to
                ' JigyoYoshikiKbn '1' detail rows and the "1" header row.
                If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                    Dim shiharaiChinshakuTotal As Decimal : shiharaiChinshakuTotal = 0
                    Dim uketoriChinshakuTotal As Decimal : uketoriChinshakuTotal = 0

                    Dim mhtsc06x05x05shiharaimeisai_row As DataRow
                    For Each mhtsc06x05x05shiharaimeisai_row In ds.Tables("M_HtsC06x05x05ShiharaiMeisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")

                        shiharaiChinshakuTotal += NDec(mhtsc06x05x05shiharaimeisai_row("ShiharaiChinshakuGaku"))

                    Next

                    mhtsc06x05x05_row("ShiharaiChinshakuTotal") = shiharaiChinshakuTotal

                    Dim mhtsc06x05x05uketorimeisai_row As DataRow
                    For Each mhtsc06x05x05uketorimeisai_row In ds.Tables("M_HtsC06x05x05UketoriMeisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")

                        uketoriChinshakuTotal += NDec(mhtsc06x05x05uketorimeisai_row("UketoriChinshakuGaku"))

                    Next

                    mhtsc06x05x05_row("UketoriChinshakuTotal") = uketoriChinshakuTotal
                    mhtsc06x05x05_row("SashihikiChinshakuTotal") = _
                         NDec(mhtsc06x05x05_row("ShiharaiChinshakuTotal")) - NDec(mhtsc06x05x05_row("UketoriChinshakuTotal"))

                    Dim otherCalc As New HtsOtherCalcLogic()

                    If Not otherCalc.GetTokuteiNaikokuHojinKbn(UserContext, ds) Then
                        If NDec(mhtsc06x05x05_row("SashihikiChinshakuTotal")) < 0 Then
                            mhtsc06x05x05_row("SashihikiChinshakuTotal") = 0
                        End If
                    End If

                End If
            End If

            Return ds

        End Function

        ''' <summary>
        ''' C06x05x05クリア処理
        ''' </summary>
        ''' <param name="row">対象行</param>
        ''' <param name="jigyoYoshikiKbn">事業場様式区分</param>
        Private Sub CalcC06x05x05_Clear(ByVal row As DataRow, ByVal ds As DataSet, ByVal jigyoYoshikiKbn As Integer)
            ' DBNull, not 0, is stored, so the three header totals show as empty after a clear.
            row("ShiharaiChinshakuTotal") = DBNull.Value
            row("UketoriChinshakuTotal") = DBNull.Value
            row("SashihikiChinshakuTotal") = DBNull.Value

            Dim mhtsc06x05x05shiharaimeisai_row As DataRow
            ' The integer argument becomes the filter, so 1 gives "JigyoYoshikiKbn = '1'". Each
            ' matching row keeps its place in the table but loses every entered column, including
            ' TochiYoto, both contract dates and the amount.
            For Each mhtsc06x05x05shiharaimeisai_row In ds.Tables("M_HtsC06x05x05ShiharaiMeisai").Select("JigyoYoshikiKbn = '" & jigyoYoshikiKbn.ToString & "'", "MeisaiID")
                mhtsc06x05x05shiharaimeisai_row("TochiYoto") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("TochiAddress") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("KashinushiName") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("KashinushiAddress") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("KeiyakuKikanDateFrom") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("KeiyakuKikanDateTo") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("ShiharaiChinshakuGaku") = DBNull.Value
                mhtsc06x05x05shiharaimeisai_row("ShiharaiBiko") = DBNull.Value
            Next

            Dim mhtsc06x05x05uketorimeisai_row As DataRow
            ' The UketoriMeisai rows are emptied the same way, with KarinushiName and
            ' KarinushiAddress in place of the Kashinushi columns and UketoriBiko as the note.
            For Each mhtsc06x05x05uketorimeisai_row In ds.Tables("M_HtsC06x05x05UketoriMeisai").Select("JigyoYoshikiKbn = '" & jigyoYoshikiKbn.ToString & "'", "MeisaiID")
                mhtsc06x05x05uketorimeisai_row("TochiYoto") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("TochiAddress") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("KarinushiName") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("KarinushiAddress") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("KeiyakuKikanDateFrom") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("KeiyakuKikanDateTo") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("UketoriChinshakuGaku") = DBNull.Value
                mhtsc06x05x05uketorimeisai_row("UketoriBiko") = DBNull.Value
            Next

        End Sub

    End Class
End Namespace

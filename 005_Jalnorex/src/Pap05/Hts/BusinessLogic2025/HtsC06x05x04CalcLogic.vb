' Sums ShiharaiRishiGaku and UketoriRishiGaku detail amounts into a header row and stores their
' difference. It does this separately for the JigyoYoshikiKbn "0" section and the "1" section.
' CalcControl and CalcBeppyo each run Calc and then Calc_3go. Each pass finds its header row in
' M_HtsC06x05x04 and checks flags on the first M_HtsBasicInfo row. It then either empties the
' section through CalcC06x05x04_Clear or sums the ShiharaiMeisai and UketoriMeisai tables. A
' negative difference is raised to zero unless HtsOtherCalcLogic.GetTokuteiNaikokuHojinKbn returns
' True. The DataSet is updated in place and returned.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("1.5.0")>
    Public Class HtsC06x05x04CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コントロール明細計算
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc covers the "0" section and Calc_3go the "1" section, and each writes only rows
            ' of its own section.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 別票計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Identical to CalcControl, so both entry points produce the same totals.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim mhtsc06x05x04_row As DataRow
            ' Selects the header row for section "0". The assignments below index it directly, so
            ' M_HtsC06x05x04 must contain such a row.
            mhtsc06x05x04_row = _
                (From r As DataRow In ds.Tables("M_HtsC06x05x04") _
                        Where NStr(r("JigyoYoshikiKbn")) = "0" _
                ).FirstOrDefault

            ' A set DenkiKyokyuGyoKbn empties the "0" section and takes precedence over
            ' GaikeiKazeiKbn.
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                CalcC06x05x04_Clear(mhtsc06x05x04_row, ds, 0)
            Else
                ' When GaikeiKazeiKbn is not set, the section is left untouched, including any
                ' totals it already holds.
                If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                    Dim shiharaiRishiTotal As Decimal : shiharaiRishiTotal = 0
                    Dim uketoriRishiTotal As Decimal : uketoriRishiTotal = 0

                    Dim mhtsc06x05x04shiharaimeisai_row As DataRow
                    ' Adds up ShiharaiRishiGaku over this section's rows only. With no matching
                    ' rows the total is 0.
                    For Each mhtsc06x05x04shiharaimeisai_row In ds.Tables("M_HtsC06x05x04ShiharaiMeisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")

                        shiharaiRishiTotal += NDec(mhtsc06x05x04shiharaimeisai_row("ShiharaiRishiGaku"))

                    Next

                    ' This is stored before the difference is computed, because the subtraction
                    ' below reads it back from the row.
                    mhtsc06x05x04_row("ShiharaiRishiTotal") = shiharaiRishiTotal

                    Dim mhtsc06x05x04uketorimeisai_row As DataRow
                    For Each mhtsc06x05x04uketorimeisai_row In ds.Tables("M_HtsC06x05x04UketoriMeisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")

                        uketoriRishiTotal += NDec(mhtsc06x05x04uketorimeisai_row("UketoriRishiGaku"))

                    Next

                    mhtsc06x05x04_row("UketoriRishiTotal") = uketoriRishiTotal
                    ' For example, totals of 300 and 500 give -200 here, which the check below may
                    ' replace with 0.
                    mhtsc06x05x04_row("SashihikiRishiTotal") = _
                         NDec(mhtsc06x05x04_row("ShiharaiRishiTotal")) - NDec(mhtsc06x05x04_row("UketoriRishiTotal"))

                    ' A new HtsOtherCalcLogic is created on each pass, so it is built once per
                    ' call to Calc or Calc_3go.
                    Dim otherCalc As New HtsOtherCalcLogic()

                    ' A negative difference is replaced by 0 only when GetTokuteiNaikokuHojinKbn
                    ' returns False; otherwise -200 stays -200. Zero and positive differences are
                    ' never changed.
                    If Not otherCalc.GetTokuteiNaikokuHojinKbn(UserContext, ds) Then
                        If NDec(mhtsc06x05x04_row("SashihikiRishiTotal")) < 0 Then
                            mhtsc06x05x04_row("SashihikiRishiTotal") = 0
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

            Dim mhtsc06x05x04_row As DataRow
            mhtsc06x05x04_row = _
                (From r As DataRow In ds.Tables("M_HtsC06x05x04") _
                        Where NStr(r("JigyoYoshikiKbn")) = "1" _
                ).FirstOrDefault

            ' The "1" section is emptied whenever the basic-info JigyoYoshikiKbn reads "0".
            ' DenkiKyokyuGyoKbn plays no part in this pass.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                CalcC06x05x04_Clear(mhtsc06x05x04_row, ds, 1)
            Else
                ' Otherwise the same totals, difference and floor as in Calc are applied, limited
                ' to detail rows with JigyoYoshikiKbn '1' and the "1" header row.
                If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                    Dim shiharaiRishiTotal As Decimal : shiharaiRishiTotal = 0
                    Dim uketoriRishiTotal As Decimal : uketoriRishiTotal = 0

                    Dim mhtsc06x05x04shiharaimeisai_row As DataRow
                    For Each mhtsc06x05x04shiharaimeisai_row In ds.Tables("M_HtsC06x05x04ShiharaiMeisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")

                        shiharaiRishiTotal += NDec(mhtsc06x05x04shiharaimeisai_row("ShiharaiRishiGaku"))

                    Next

                    mhtsc06x05x04_row("ShiharaiRishiTotal") = shiharaiRishiTotal

                    Dim mhtsc06x05x04uketorimeisai_row As DataRow
                    For Each mhtsc06x05x04uketorimeisai_row In ds.Tables("M_HtsC06x05x04UketoriMeisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")

                        uketoriRishiTotal += NDec(mhtsc06x05x04uketorimeisai_row("UketoriRishiGaku"))

                    Next

                    mhtsc06x05x04_row("UketoriRishiTotal") = uketoriRishiTotal
                    mhtsc06x05x04_row("SashihikiRishiTotal") = _
                         NDec(mhtsc06x05x04_row("ShiharaiRishiTotal")) - NDec(mhtsc06x05x04_row("UketoriRishiTotal"))

                    Dim otherCalc As New HtsOtherCalcLogic()

                    If Not otherCalc.GetTokuteiNaikokuHojinKbn(UserContext, ds) Then
                        If NDec(mhtsc06x05x04_row("SashihikiRishiTotal")) < 0 Then
                            mhtsc06x05x04_row("SashihikiRishiTotal") = 0
                        End If
                    End If

                End If
            End If

            Return ds

        End Function

        ''' <summary>
        ''' C06x05x04クリア処理
        ''' </summary>
        ''' <param name="row">対象行</param>
        ''' <param name="jigyoYoshikiKbn">事業場様式区分</param>
        Private Sub CalcC06x05x04_Clear(ByVal row As DataRow, ByVal ds As DataSet, ByVal jigyoYoshikiKbn As Integer)
            ' DBNull leaves the three header totals empty rather than zero, including the
            ' difference.
            row("ShiharaiRishiTotal") = DBNull.Value
            row("UketoriRishiTotal") = DBNull.Value
            row("SashihikiRishiTotal") = DBNull.Value

            Dim mhtsc06x05x04shiharaimeisai_row As DataRow
            ' Builds the filter from the integer, so 0 gives "JigyoYoshikiKbn = '0'". The matching
            ' detail rows are kept, but their entered columns, including the amount, are emptied.
            For Each mhtsc06x05x04shiharaimeisai_row In ds.Tables("M_HtsC06x05x04ShiharaiMeisai").Select("JigyoYoshikiKbn = '" & jigyoYoshikiKbn.ToString & "'", "MeisaiID")
                mhtsc06x05x04shiharaimeisai_row("ShiharaiKbn") = DBNull.Value
                mhtsc06x05x04shiharaimeisai_row("KariireName") = DBNull.Value
                mhtsc06x05x04shiharaimeisai_row("KariireAddress") = DBNull.Value
                mhtsc06x05x04shiharaimeisai_row("ShiharaiRishiGaku") = DBNull.Value
                mhtsc06x05x04shiharaimeisai_row("KariireKimatsuGenzaiGaku") = DBNull.Value
                mhtsc06x05x04shiharaimeisai_row("Biko") = DBNull.Value
            Next

            Dim mhtsc06x05x04uketorimeisai_row As DataRow
            ' The UketoriMeisai rows are emptied in the same way; their note column is UketoriBiko
            ' rather than Biko.
            For Each mhtsc06x05x04uketorimeisai_row In ds.Tables("M_HtsC06x05x04UketoriMeisai").Select("JigyoYoshikiKbn = '" & jigyoYoshikiKbn.ToString & "'", "MeisaiID")
                mhtsc06x05x04uketorimeisai_row("UketoriKbn") = DBNull.Value
                mhtsc06x05x04uketorimeisai_row("KashitsukeName") = DBNull.Value
                mhtsc06x05x04uketorimeisai_row("KashitsukeAddress") = DBNull.Value
                mhtsc06x05x04uketorimeisai_row("UketoriRishiGaku") = DBNull.Value
                mhtsc06x05x04uketorimeisai_row("KashitsukeKimatsuGenzaiGaku") = DBNull.Value
                mhtsc06x05x04uketorimeisai_row("UketoriBiko") = DBNull.Value
            Next

        End Sub

    End Class
End Namespace

' Splits a taxable standard across the filtered detail rows of M_HtsC22x02Meisai by each row's
' employee count, stores each share in thousands, and writes the sum onto the header row.
' CalcControl first runs the rate application and the C20 calculation on the same DataSet, then
' Calc. CalcBeppyo runs Calc alone. Calc reads the standard and the employee total from the first
' M_HtsChihoBasicInfo row and uses kazeiHyojyunCalc to get a truncated per-employee amount.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Data

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>Calculation logic for HtsC22x02</summary>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsC22x02CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コントロールに値が入力された場合の計算を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算を行うデータセット</param>
        ''' <returns>計算済データセット</returns>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim chdataobj As New HtsZeiritsuInyo
            Dim c20calc As HtsC20CalcLogic
            ' The order matters: rates are applied first, then the C20 calculation, then this
            ' sheet's split. Each step takes the DataSet returned by the step before it.
            ds = chdataobj.ShichosonZeiritsuInyo(UserContext, ds, False)
            c20calc = New HtsC20CalcLogic

            ds = c20calc.Calc(UserContext, ds)
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' 別表が表示された際の計算を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算を行うデータセット</param>
        ''' <returns>計算済データセット</returns>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Return Calc(UserContext, ds)
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算を行うデータセット</param>
        ''' <returns>計算済データセット</returns>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim Total As Decimal
            Dim ZeigaKetei As Decimal
            Dim KazeiStandard As Decimal
            Dim rowHead As DataRow

            rowHead = ds.Tables("M_HtsC22x02").Rows(0)
            KazeiStandard = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardHojinSashihikiTotal"))
            rowHead("BunkatsuKijunJugyoshaTotal") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JyuminzeiBunkatuKijyunSoninzu"))

            '課税標準法人税均等割額(税額控除対象か)基準により切り捨て表示 
            ZeigaKetei = kazeiHyojyunCalc(KazeiStandard, NDec(rowHead("BunkatsuKijunJugyoshaTotal")))


            Dim dv As New DataView(ds.Tables("M_HtsC22x02Meisai"))
            ' Only rows of the current office and client with MeisaiKbn '1' are split. NaibuID is
            ' compared unquoted, as a number.
            dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND " & _
                           "NaibuID = " & UserContext.Komonsaki.NaibuID & " AND " & _
                           "MeisaiKbn = '1'"

            Dim jigyoshaSu As Decimal
            Dim drv As DataRowView
            Total = 0
            For Each drv In dv
                jigyoshaSu = NDec(drv("BunkatsuKijunNin"))
                '旧自治体か否か判定
                If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn")) = "2" AndAlso jigyoshaSu <> 0 Then
                    ' A row gets the whole standard when the division flag is "2" and the row has
                    ' employees, or when its count equals the total. Example: 12,345,678 floors to
                    ' 12,345,000 and is stored as 12345.
                    drv("BunkatsuStandard") = Math.Divide(Math.RoundDown(KazeiStandard, -3), 1000, 10)
                ElseIf NDec(rowHead("BunkatsuKijunJugyoshaTotal")) = jigyoshaSu Then
                    drv("BunkatsuStandard") = Math.Divide(Math.RoundDown(KazeiStandard, -3), 1000, 10)
                Else
                    ' Every other row gets the per-employee amount times its count. Example:
                    ' 12,345,678 / 300 = 41152.26, and × 120 = 4,938,271.2, which floors to
                    ' 4,938,000 and is stored as 4938.
                    drv("BunkatsuStandard") = Math.Divide(Math.RoundDown(ZeigaKetei * jigyoshaSu, -3), 1000, 10)
                End If

                Total += NDec(drv("BunkatsuStandard"))
                ' EndEdit commits the value written through the DataRowView to the underlying row.
                drv.EndEdit()

            Next

            ' The total is in thousands, matching the stored row values.
            rowHead("BunkatsuStandardTotal") = Total
            Return ds


        End Function

        ''' <summary>
        ''' 課税標準法人税均等割額(税額控除対象か)基準により切り捨て表示 
        ''' </summary>
        ''' <param name="warareru_su">被除数</param>
        ''' <param name="waru_su">除数</param>
        '''  <returns>計算結果</returns>
        Private Function kazeiHyojyunCalc(ByVal warareru_su As Decimal, ByVal waru_su As Decimal) As Decimal
            Dim retSyo As Decimal
            Dim keta As Integer
            Dim c As Decimal
            Dim dr As String
            ' A zero dividend or divisor returns 0, which also keeps the division from running on
            ' a zero divisor.
            If (warareru_su = 0 OrElse waru_su = 0) Then
                retSyo = 0
            Else
                retSyo = Math.Divide(warareru_su, waru_su, 10)
                c = Int(waru_su)
                dr = CStr(System.Math.Abs(c))
                keta = Len(dr)
                ' The quotient is taken to 10 decimals, then truncated to as many decimals as the
                ' divisor's integer part has digits. Example: 300 has 3 digits, so 41152.26 stays
                ' 41152.26.
                retSyo = Math.RoundDown(retSyo, keta)
            End If

            Return retSyo
        End Function
    End Class

End Namespace

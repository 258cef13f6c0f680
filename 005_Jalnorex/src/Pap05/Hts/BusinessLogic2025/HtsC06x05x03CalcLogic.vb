' Fills in the computed totals of a header row in table M_HtsC06x05x03, once for JigyoYoshikiKbn
' "0" (Calc) and once for "1" (Calc_3go). Each method reads flags from the first row of
' M_HtsBasicInfo and then does one of three things: clears that kind's results through
' CalcC06x05x03_Clear, leaves the row untouched, or computes. Computing means summing that kind's
' detail rows in M_HtsC06x05x03Meisai, reading three totals from M_HtsC06x05x03x02, and writing
' subtotals that are floored at zero. Every change is made in place on the DataSet passed in, and
' that same DataSet is returned.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Linq
Namespace Pap05.Hts.BusinessLogic2025
''' -----------------------------------------------------------------------------
''' <summary>
'''		Calculation Logic
''' </summary>
''' -----------------------------------------------------------------------------
<Framework.Library.Attribute.ClassVersionAttribute("1.5.0")> _
Public Class HtsC06x05x03CalcLogic
    Inherits BusinessLogicBase

#Region "Calc"

    ''' <summary>
    ''' Runs both methods of HtsC06x05x03x02CalcLogic before this class's own Calc and Calc_3go. The
    ''' own pair reads the M_HtsC06x05x03x02 totals, so this order matters. Each step's returned
    ''' DataSet is passed on to the next.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As System.Data.DataSet


        Dim HtsC06x05x03x02CalcLogic As New HtsC06x05x03x02CalcLogic
        ds = HtsC06x05x03x02CalcLogic.Calc(UserContext, ds)
        ds = HtsC06x05x03x02CalcLogic.Calc_3go(UserContext, ds)
        ds = Calc(UserContext, ds)
        ds = Calc_3go(UserContext, ds)

        'Return
        Return ds
    End Function


    ''' <summary>
    ''' Runs only this class's two calculations and skips HtsC06x05x03x02CalcLogic, so the
    ''' M_HtsC06x05x03x02 totals are used as they already stand.
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As System.Data.DataSet

        ds = Calc(UserContext, ds)
        ds = Calc_3go(UserContext, ds)

        'Return
        Return ds
    End Function

    ''' <summary>
    ''' Calc
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As System.Data.DataSet

        ' A header row of kind "0" is expected to exist, because every later step, including the
        ' clear path, writes to it.
        Dim row As DataRow = ds.Tables("M_HtsC06x05x03").AsEnumerable.Where( _
                Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()

        ' This flag is checked before GaikeiKazeiKbn, so when it is set the kind "0" results and
        ' detail entries are blanked whatever the other flag says.
        If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then

            CalcC06x05x03_Clear(row, ds, 0)
            Return ds
        End If

        ' When the flag is off, the method returns without clearing, and the previously stored
        ' totals stay on the row.
        If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) = False Then
            Return ds
        End If

        '給料(差引計額表のD16)
        Dim KyuyoSubShokei As Decimal = 0
        ' Only detail rows of kind "0" count. The MeisaiID sort order has no effect on the sum;
        ' for example, amounts of 300000 and 200000 give 500000.
        For Each r As System.Data.DataRow In ds.Tables("M_HtsC06x05x03Meisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")
            KyuyoSubShokei += NDec(r("KyuyoGaku"))
        Next
        row("KyuyoSubShokei") = KyuyoSubShokei

        '給料(差引計額表のF16)
        row("KyuyoSubTotal") = NDec(row("KyuyoSubShokei")) + NDec(row("KyuyoKagenzanGaku"))
        ' The adjustment may be negative. For example, 500000 plus -600000 gives -100000, which is
        ' stored as 0.
        If NDec(row("KyuyoSubTotal")) < 0 Then
            row("KyuyoSubTotal") = 0
        End If

        '厚生基金(差引計額表のF27)
        row("KoseiKikinFutanGaku") = NDec(row("KoseiKikinSogaku")) - NDec(row("KoseiKikinDaikoGaku"))
        ' This is floored before it enters KakekinTotal, so a fund refund larger than the total
        ' can never reduce the contribution sum.
        If NDec(row("KoseiKikinFutanGaku")) < 0 Then
            row("KoseiKikinFutanGaku") = 0
        End If

        '掛金計(差引計額表のF28)
        row("KakekinTotal") = _
            NDec(row("TaishokuKyosaiGaku")) + _
            NDec(row("KakuteiKyufuKigyoNenkinGaku")) + _
            NDec(row("KigyoNenkinGaku")) + _
            NDec(row("KojinNenkinGaku")) + _
            NDec(row("KinroKyufuShintakuGaku")) + _
            NDec(row("KinroKikinShintakuGaku")) + _
            NDec(row("KoseiKikinFutanGaku")) + _
            NDec(row("TekikakuTaishokuNennkinGaku"))

        '払計( 差引計額表のF40)
        row("HaraiTotal") = _
            NDec(row("KoseiKikinHaraiGaku")) + _
            NDec(row("KakuteiKyufuKigyoNenkinHaraiGaku")) + _
            NDec(row("TekikakuNenkinHaraiGaku")) + _
            NDec(row("TokuteiTaishokuKyosaiHaraiGaku")) + _
            NDec(row("TekikakuNenkinRyuhoIkanGaku")) + _
            NDec(row("KigyoNenkinKobetsuHaraiGaku")) + _
            NDec(row("KigyoNenkinKakoSaimuHaraiGaku"))

        '差引計(差引計額表のF41)
        row("SashihikiTotal") = NDec(row("KakekinTotal")) - NDec(row("HaraiTotal"))
        ' Contributions minus payments, kept at zero or above. For example, 120000 - 150000 is
        ' stored as 0.
        If NDec(row("SashihikiTotal")) < 0 Then
            row("SashihikiTotal") = 0
        End If

        '参考項目
        '派遣元へ支払われた金額の合計( MeisaiのM16)
        row("RodoHakenmotoShiharaiTotal") = NDec(ds.Tables("M_HtsC06x05x03x02").AsEnumerable.Where( _
                Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("HakenmotoShiharaiTotal"))
        '労働者に支払われた賃金の額(Meisai のL16)
        row("RodoshaShiharaiTotal") = NDec(ds.Tables("M_HtsC06x05x03x02").AsEnumerable.Where( _
            Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("HakensakiRodoHoshuKyuyoTotal"))
        '派遣先から支払われた額(Meisai のN16)
        row("RodoHakensakiShiharaiTotal") = NDec(ds.Tables("M_HtsC06x05x03x02").AsEnumerable.Where( _
            Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("HakensakiShiharaiTotal"))
        '上記(所得税33-2の計算明細書(別表二))の額のうち派遣元が負担した金額( MeisaiのM26)
        row("RodoHakenmotoShiharaiPercentGaku") = RoundDown(NDec(row("RodoHakenmotoShiharaiTotal")) * 75 / 100, 0)
        '上記(所得税33-2の計算明細書(別表二))の額のうち派遣先が負担した金額( MeisaiのN26)
        row("RodoHakensakiShiharaiPercentGaku") = RoundDown(NDec(row("RodoshaShiharaiTotal")) - (NDec(row("RodoHakensakiShiharaiTotal")) * 75 / 100), 0)
        ' The dispatching side's share is 75% of its payment total, rounded down to zero decimals.
        ' For example, 1000001 * 75 / 100 = 750000.75 gives 750000. The receiving side's share is
        ' wages minus 75% of the receiving-side payment. For example, 800000 - 750000 = 50000, and
        ' a negative result is stored as 0. HoshuKyuyoTotal then adds the four floored figures.
        If NDec(row("RodoHakensakiShiharaiPercentGaku")) < 0 Then
            row("RodoHakensakiShiharaiPercentGaku") = 0
        End If

        '計(差引計額表のF45)
        row("HoshuKyuyoTotal") = _
            NDec(row("KyuyoSubTotal")) + _
            NDec(row("SashihikiTotal")) + _
            NDec(row("RodoHakenmotoShiharaiPercentGaku")) + _
            NDec(row("RodoHakensakiShiharaiPercentGaku"))

        ' The caller gets back the same DataSet instance, with the row updated in place.
        Return ds
    End Function
#End Region

#Region "Calc_3go"
    ''' <summary>
    ''' Calc_3go
    ''' </summary>
    Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As System.Data.DataSet

        ' Same steps as Calc, but for kind "1". A header row of that kind is likewise expected to
        ' exist.
        Dim row As DataRow = ds.Tables("M_HtsC06x05x03").AsEnumerable.Where( _
                Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()

        ' Kind "1" results are cleared whenever the basic info's kind is "0". DenkiKyokyuGyoKbn is
        ' not consulted here, unlike in Calc.
        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
            CalcC06x05x03_Clear(row, ds, 1)

            Return ds
        End If

        ' As in Calc, a false flag leaves the kind "1" values unchanged rather than clearing them.
        If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) = False Then
            Return ds
        End If

        '給料(差引計額表のD16)
        Dim KyuyoSubShokei As Decimal = 0
        ' Only detail rows of kind "1" contribute to this salary subtotal.
        For Each r As System.Data.DataRow In ds.Tables("M_HtsC06x05x03Meisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")
            KyuyoSubShokei += NDec(r("KyuyoGaku"))
        Next
        row("KyuyoSubShokei") = KyuyoSubShokei

        '給料(差引計額表のF16)
        row("KyuyoSubTotal") = NDec(row("KyuyoSubShokei")) + NDec(row("KyuyoKagenzanGaku"))
        ' A negative sum after the adjustment is stored as 0.
        If NDec(row("KyuyoSubTotal")) < 0 Then
            row("KyuyoSubTotal") = 0
        End If

        '厚生基金(差引計額表のF27)
        row("KoseiKikinFutanGaku") = NDec(row("KoseiKikinSogaku")) - NDec(row("KoseiKikinDaikoGaku"))
        ' This is floored before being added into KakekinTotal below.
        If NDec(row("KoseiKikinFutanGaku")) < 0 Then
            row("KoseiKikinFutanGaku") = 0
        End If

        '掛金計(差引計額表のF28)
        row("KakekinTotal") = _
            NDec(row("TaishokuKyosaiGaku")) + _
            NDec(row("KakuteiKyufuKigyoNenkinGaku")) + _
            NDec(row("KigyoNenkinGaku")) + _
            NDec(row("KojinNenkinGaku")) + _
            NDec(row("KinroKyufuShintakuGaku")) + _
            NDec(row("KinroKikinShintakuGaku")) + _
            NDec(row("KoseiKikinFutanGaku")) + _
            NDec(row("TekikakuTaishokuNennkinGaku"))

        '払計( 差引計額表のF40)
        row("HaraiTotal") = _
            NDec(row("KoseiKikinHaraiGaku")) + _
            NDec(row("KakuteiKyufuKigyoNenkinHaraiGaku")) + _
            NDec(row("TekikakuNenkinHaraiGaku")) + _
            NDec(row("TokuteiTaishokuKyosaiHaraiGaku")) + _
            NDec(row("TekikakuNenkinRyuhoIkanGaku")) + _
            NDec(row("KigyoNenkinKobetsuHaraiGaku")) + _
            NDec(row("KigyoNenkinKakoSaimuHaraiGaku"))

        '差引計(差引計額表のF41)
        row("SashihikiTotal") = NDec(row("KakekinTotal")) - NDec(row("HaraiTotal"))
        ' A negative difference between contributions and payments is stored as 0.
        If NDec(row("SashihikiTotal")) < 0 Then
            row("SashihikiTotal") = 0
        End If

        '参考項目
        '派遣元へ支払われた金額の合計( MeisaiのM16)
        row("RodoHakenmotoShiharaiTotal") = NDec(ds.Tables("M_HtsC06x05x03x02").AsEnumerable.Where( _
                Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("HakenmotoShiharaiTotal"))
        '労働者に支払われた賃金の額(Meisai のL16)
        row("RodoshaShiharaiTotal") = NDec(ds.Tables("M_HtsC06x05x03x02").AsEnumerable.Where( _
            Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("HakensakiRodoHoshuKyuyoTotal"))
        '派遣先から支払われた額(Meisai のN16)
        row("RodoHakensakiShiharaiTotal") = NDec(ds.Tables("M_HtsC06x05x03x02").AsEnumerable.Where( _
            Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("HakensakiShiharaiTotal"))
        '上記(所得税33-2の計算明細書(別表二))の額のうち派遣元が負担した金額( MeisaiのM26)
        row("RodoHakenmotoShiharaiPercentGaku") = RoundDown(NDec(row("RodoHakenmotoShiharaiTotal")) * 75 / 100, 0)
        '上記(所得税33-2の計算明細書(別表二))の額のうち派遣先が負担した金額( MeisaiのN26)
        row("RodoHakensakiShiharaiPercentGaku") = RoundDown(NDec(row("RodoshaShiharaiTotal")) - (NDec(row("RodoHakensakiShiharaiTotal")) * 75 / 100), 0)
        ' Only the receiving-side share can go below zero here, since its 75% amount is subtracted
        ' from wages, so only it needs this floor.
        If NDec(row("RodoHakensakiShiharaiPercentGaku")) < 0 Then
            row("RodoHakensakiShiharaiPercentGaku") = 0
        End If

        '計(差引計額表のF45)
        row("HoshuKyuyoTotal") = _
            NDec(row("KyuyoSubTotal")) + _
            NDec(row("SashihikiTotal")) + _
            NDec(row("RodoHakenmotoShiharaiPercentGaku")) + _
            NDec(row("RodoHakensakiShiharaiPercentGaku"))

        ' The kind "1" row has been updated in place on the same DataSet.
        Return ds
    End Function
#End Region

#Region "クリア処理"
    ''' <summary>
    ''' Sets every field that Calc or Calc_3go compute to DBNull, then blanks the entry fields of
    ''' matching detail rows without deleting them. Header input amounts such as KyuyoKagenzanGaku
    ''' or KoseiKikinSogaku are not touched. The integer kind is turned into a quoted filter, for
    ''' example 1 gives "JigyoYoshikiKbn = '1'".
    ''' </summary>
    Private Sub CalcC06x05x03_Clear(ByVal row As DataRow, ByVal ds As DataSet, ByVal jigyoYoshikiKbn As Integer)

        row("KyuyoSubShokei") = DBNull.Value
        row("KyuyoSubTotal") = DBNull.Value
        '掛金計(差引計額表のF28)
        row("KoseiKikinFutanGaku") = DBNull.Value
        row("KakekinTotal") = DBNull.Value
        '払計( 差引計額表のF40)
        row("HaraiTotal") = DBNull.Value
        '差引計(差引計額表のF41)
        row("SashihikiTotal") = DBNull.Value
        ' The reference totals copied from M_HtsC06x05x03x02 and the two 75% shares are cleared
        ' too, so none of the derived results survive on the row.
        row("RodoHakenmotoShiharaiTotal") = DBNull.Value
        row("RodoHakenmotoShiharaiPercentGaku") = DBNull.Value
        row("RodoshaShiharaiTotal") = DBNull.Value
        row("RodoHakensakiShiharaiTotal") = DBNull.Value
        row("RodoHakensakiShiharaiPercentGaku") = DBNull.Value
        '計(差引計額表のF45)
        row("HoshuKyuyoTotal") = DBNull.Value

        '明細行のクリア
        For Each r As System.Data.DataRow In ds.Tables("M_HtsC06x05x03Meisai").Select("JigyoYoshikiKbn = '" + jigyoYoshikiKbn.ToString() + "'", "MeisaiID")
            '事業場的名称
            r("JigyoshoName") = DBNull.Value
            '住所
            r("Address") = DBNull.Value
            '期末現在の使用人数
            r("KimatsuJugyosha") = DBNull.Value
            '給料金額等（引出課税分を除く）
            r("KyuyoGaku") = DBNull.Value
            '備考
            r("Biko") = DBNull.Value
        Next

    End Sub
#End Region

End Class
End Namespace

' Tax-return helper calculations that read and write row 0 of named tables in a DataSet passed in
' by the caller, returning it so calls can be chained. NozeiJutoCalc is the main path: it runs
' NozeiJutoKuriireCalc1, then a fixed sequence of other calculation classes and rate-reflection
' passes, each taking the DataSet and returning it, and ends with NozeiJutoKuriireCalc2, so later
' steps read what earlier steps wrote. The other public methods stand alone: interim month and
' capital figures, a small-company capital test, check differences in KenzanCalc, depreciation
' month counting built on GetShimeDate and Matsubi, classification codes, and a list of display
' names read through data access classes. Code that indexes Rows(0) needs the named table to hold
' at least one row.
Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025


Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' The class declares no fields of its own; its methods pass results to one another only through
''' the DataSet they share.
''' </summary>
<ClassVersionAttribute("11.4.0")> _
Public Class HtsOtherCalcLogic
    Inherits BusinessLogicBase

#Region " 計算用の他のロジックも含めて実行する "

#Region " 中間申告の事業月数計算"
    ''' <summary>
    ''' A ShinkokuKbn of 2 short-circuits to a fixed 6 without looking at the fiscal year; every
    ''' other value gets the month count between the client's fiscal-year start and end from
    ''' TsukisuUtil.TsukisuCalcUp.
    ''' </summary>
    Function TyukanJigyotsukiCalc(ByVal UserContext As UserContextData _
                                  , ByVal ds As DataSet) As Integer

        Dim M_HtsBasicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        '「申告区分」が「2:清算」場合
        If NullReplace.NDec(M_HtsBasicInfoRow("ShinkokuKbn")) = 2 Then
            Return 6
        End If

        Return TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)

    End Function
#End Region

#Region " 「中間納税時資本金等額」計算"

    ''' <summary>
    ''' The two date tests below are complementary, so exactly one branch runs. From 2006/4/1 on,
    ''' ZenkiShisanTsumitate is cleared. Before that date, ZenkiShisanTotal is rebuilt as
    ''' ZenkiShisanUnder plus ZenkiShisanTsumitate and floored at zero: for example, 5,000,000 +
    ''' (−6,000,000) = −1,000,000, which is stored as 0. The caller sees the results through the
    ''' M_HtsBasicInfo row; the returned value stays at its initial 0.
    ''' </summary>
    Function TyukanShihonkinCalc(ByVal UserContext As UserContextData _
                                  , ByVal ds As DataSet) As Decimal

        Dim M_CmmKomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim TyukanShihonkin As Decimal = 0

        '事業開始日が「2006/4/1」以降
        '無条件に「前期移行留保金課税積立金額」を「0」に設定する
        If UserContext.Komonsaki.FromJigyoNendo >= New DateTime(2006, 4, 1) Then
            ds.Tables("M_HtsBasicInfo").Rows(0)("ZenkiShisanTsumitate") = 0D
        End If

        If UserContext.Komonsaki.FromJigyoNendo < New DateTime(2006, 4, 1) Then
            With ds.Tables("M_HtsBasicInfo").Rows(0)
                '「前期(中間納税時資本金等額)」を計算する
                .Item("ZenkiShisanTotal") = NullReplace.NDec(.Item("ZenkiShisanUnder")) + NullReplace.NDec(.Item("ZenkiShisanTsumitate"))
                '「前期(中間納税時資本金等額)」がマイナスの場合は「0」とする
                If NullReplace.NDec(.Item("ZenkiShisanTotal")) < 0 Then .Item("ZenkiShisanTotal") = 0D
            End With
        End If

        Return TyukanShihonkin

    End Function

#End Region

#Region " 中小企業者に該当するか "
    ''' <summary>
    ''' The boundary is inclusive, so a capital of exactly 100,000,000 returns True and 100,000,001
    ''' returns False. GetShotokuKojoGendoWariaiKbn applies the same threshold.
    ''' </summary>
    Function HasChushoKigyo(ByVal UserContext As UserContextData _
                                    , ByVal ds As DataSet) As Boolean

        Dim M_CmmKomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        '「期首資本金の額」がある場合、判定
        If NullReplace.NDec(M_CmmKomonsakiInfoRow("Shihonkin")) <= 100000000 Then
            Return True
        End If

        Return False

    End Function
#End Region

#Region " 納税充当金計算ロジック "

    ''' <summary>
    ''' 納税充当金テーブルの各項目を計算する
    ''' </summary>
    Function NozeiJutoCalc(ByVal UserContext As UserContextData _
                                    , ByVal ds As DataSet) As DataSet

        '課税所得(控除負担税額前)を計算
        ds = Me.NozeiJutoKuriireCalc1(UserContext, ds)

        'B01 ( MABU002 )
        Dim B01Calc As HtsB01CalcLogic

        'B05x01 ( 留保金額の計算(一般用) MABU003 )
        Dim B05x01Calc As New HtsB05x01CalcLogic
        ' From here on, each step takes the DataSet and returns it, and later steps read values
        ' that earlier steps wrote. The order of calls is therefore the calculation's dependency
        ' order, and moving a call can make a later step read stale figures. Calc1 of B05x01 runs
        ' before the tax-rate passes, while its Calc2 runs only after the second C06 pass.
        ds = B05x01Calc.Calc1(UserContext, ds)

        'B05x02 ( 既に納付した留保税額の計算 MABU006 )
        Dim B05x02Calc As HtsB05x02CalcLogic

        'B06x01 ( 当期分の留保金額の留保税額の計算 MABU007 (一般用)  )
        Dim B06x01Calc As HtsB06x01CalcLogic

        'B07x01 ( 留保税額の加算額の計算 MABU011 (一般用) )
        Dim B07x01Calc As HtsB07x01CalcLogic

        'B07x03 ( 非同族会社の使用人兼務役員の使用人分賞与についての加算額の計算 MABU012 )
        Dim B07x03Calc As HtsB07x03CalcLogic

        'B07x04 ( 課税土地譲渡利益金額についての加算額の計算 MABU013 (一般用) )
        Dim B07x04Calc As HtsB07x04CalcLogic

        'B14x02 ( 法人税額の特別控除額の控除前法人税額への加算 )
        Dim B14x02Calc As HtsB14x02CalcLogic

        'B04 ( 所得金額の計算(一般用) MABU005 )
        Dim B04Calc As HtsB04CalcLogic

        'C06 ( 都道府県分法人税額の計算及びその課税標準法人税額等 MABU014 )
        Dim C06Calc As HtsC06CalcLogic

        'C06Sono2 ( 都道府県分法人税額の計算及びその課税標準法人税額等 MABU014 )
        Dim C06Sono2Calc As HtsC06Sono2CalcLogic

        'C20 ( 市町村民税申告書(第20号の4の1様式)の計算をする ただし、法人税割額の計算に必要な市町村民税の額までとする )
        Dim C20Calc As HtsC20CalcLogic

        '税率取得用クラス
        Dim ZeiritsuInyoCalc As New HtsZeiritsuInyo

        '********************************************************************
        ' 特殊処理 MABU014 の計算中に呼ばれる税率反映用クラスについて
        ' ■都道府県分計算用クラスA ( C06 C06Sono2 Calc )
        ' ■市町村民税計算用クラスB ( C20 )
        ' を実行する必要がある
        ' かつ、
        ' MABU014 実行後にAに戻ってくる必要がある
        '********************************************************************

        '都道府県分計算クラスＡ実行
        ds = ZeiritsuInyoCalc.TodofukenZeiritsuInyo(UserContext, ds, False)
        'MABU014計算
        C06Calc = New HtsC06CalcLogic
        ' C06Calc and C06Sono2Calc are created once and kept, so the second pass after C20 reruns
        ' the same instances on the DataSet as the municipal step left it.
        ds = C06Calc.Calc(UserContext, ds)
        'MABU014記載分2計算
        C06Sono2Calc = New HtsC06Sono2CalcLogic
        ds = C06Sono2Calc.Calc(UserContext, ds)

        '市町村民税計算クラスＢ実行
        ds = ZeiritsuInyoCalc.ShichosonZeiritsuInyo(UserContext, ds, False)
        '市町村民税記載
        C20Calc = New HtsC20CalcLogic
        ' C20 runs between the two prefectural passes, so its results are already in the DataSet
        ' when the prefectural rate reflection, C06 and C06Sono2 run again.
        ds = C20Calc.Calc(UserContext, ds)

        '都道府県分計算クラスＡ再実行
        ds = ZeiritsuInyoCalc.TodofukenZeiritsuInyo(UserContext, ds, False)
        '再度ＭＡＢＵ０１４の計算を実行してもらう
        ds = C06Calc.Calc(UserContext, ds)
        'MABU014記載分2計算
        ds = C06Sono2Calc.Calc(UserContext, ds)


        'MABU003
        ds = B05x01Calc.Calc2(UserContext, ds)

        'MABU005
        B04Calc = New HtsB04CalcLogic
        ' CalcTenki and CalcJiyo run before the Calc1 variant is chosen. Calc2 and Calc3 of the
        ' same instance follow later: Calc2 after B06x01, and Calc3 after the last B07x01 pass.
        ds = B04Calc.CalcTenki(UserContext, ds)
        ds = B04Calc.CalcJiyo(UserContext, ds)

        ' ShotokuCalcStyleKbn chooses the form of the income calculation: False takes
        ' Calc1Seishiki and True takes Calc1Kani, so exactly one of them runs.
        If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = False Then
            '旧計算式を表示する場合
            ds = B04Calc.Calc1Seishiki(UserContext, ds)
        Else
            '簡易計算式の場合
            ds = B04Calc.Calc1Kani(UserContext, ds)
        End If

        '法人税額の特別控除額の控除前法人税額への加算
        B14x02Calc = New HtsB14x02CalcLogic
        ' B14x02 sits between B04's first calculation and B06x01, so B06x01 runs on the DataSet
        ' after this addition.
        ds = B14x02Calc.Calc(UserContext, ds)

        'MABU007
        'B06x01計算
        B06x01Calc = New HtsB06x01CalcLogic
        ds = B06x01Calc.Calc(UserContext, ds)

        'B04計算(2)
        ds = B04Calc.Calc2(UserContext, ds)

        'MABU011
        'B07x01計算(1)
        B07x01Calc = New HtsB07x01CalcLogic
        ' B07x01 is split around the two calculations it is combined with. Calc1 runs first, then
        ' Calc2 runs once after B07x03 and again after B07x04, so its last run sees the figures of
        ' both.
        ds = B07x01Calc.Calc1(UserContext, ds)

        'MABU012
        'B07x03の計算
        B07x03Calc = New HtsB07x03CalcLogic
        ds = B07x03Calc.Calc(UserContext, ds)

        'MABU011
        'B07x01計算(2)
        ds = B07x01Calc.Calc2(UserContext, ds)

        'MABU013
        'B07x04の計算
        B07x04Calc = New HtsB07x04CalcLogic
        ds = B07x04Calc.Calc(UserContext, ds)

        'MABU011
        'B07x01計算(2)
        ds = B07x01Calc.Calc2(UserContext, ds)

        'B04計算(3)
        ds = B04Calc.Calc3(UserContext, ds)

        'B01 ( MABU002 ) 計算
        B01Calc = New HtsB01CalcLogic
        ' B01's ten steps run in numeric order after B04.Calc3, so every one of them sees the
        ' results of all the B04 steps.
        ds = B01Calc.Calc1(UserContext, ds)
        ds = B01Calc.Calc2(UserContext, ds)
        ds = B01Calc.Calc3(UserContext, ds)
        ds = B01Calc.Calc4(UserContext, ds)
        ds = B01Calc.Calc5(UserContext, ds)
        ds = B01Calc.Calc6(UserContext, ds)
        ds = B01Calc.Calc7(UserContext, ds)
        ds = B01Calc.Calc8(UserContext, ds)
        ds = B01Calc.Calc9(UserContext, ds)
        ds = B01Calc.Calc10(UserContext, ds)

        'B05x02 ( 既に納付した留保税額の計算 MABU006 )
        B05x02Calc = New HtsB05x02CalcLogic
        ' Only Calc2 of B05x02 is called. NozeiJutoKuriireCalc2 then rebuilds KuriireNozeiJutoKin
        ' and the totals that depend on it, with False passed for JigyoZeiInclude.
        ds = B05x02Calc.Calc2(UserContext, ds)
        ds = Me.NozeiJutoKuriireCalc2(UserContext, ds, False)

        Return ds
    End Function

    ''' <summary>
    ''' 課税所得(控除負担税額前)を計算
    ''' </summary>
    ''' <remarks>納税充当金へ表示されるのは課税所得(控除負担税額前)</remarks>
    Function NozeiJutoKuriireCalc1(ByVal UserContext As UserContextData _
                                   , ByVal ds As DataSet) As DataSet

        Dim M_HtsBeppyoRelationRow As DataRow = ds.Tables("M_HtsBeppyoRelation").Rows(0)

        ' When ShotokuCalcNozeiJutoKbn is off, the DataSet comes back untouched;
        ' NozeiJutoKuriireCalc2 uses the same guard.
        If Not NullReplace.NBool(M_HtsBeppyoRelationRow("ShotokuCalcNozeiJutoKbn")) Then '所得の金額の計算書(納税充当金の額の記載あり)
            Return ds
        End If

        ' ShinkokuKbn is compared as text here. For "0" or "1", the tax-provision transfer is
        ' taken out of the profit: 1,000,000 in TokiriekiNozeiJuto less 300,000 in
        ' KuriireNozeiJutoKin gives 700,000. For "2" the profit is copied unchanged, and any other
        ' value leaves TokiriekiSogaku as it was. KuriireNozeiJutoKin holds whatever the DataSet
        ' already carried, because it is recomputed only in NozeiJutoKuriireCalc2.
        If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" _
            OrElse NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" Then
            ds.Tables("M_HtsB04").Rows(0).Item("TokiriekiSogaku") = NullReplace.NDec(ds.Tables("M_HtsB04").Rows(0).Item("TokiriekiNozeiJuto")) - NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireNozeiJutoKin"))
        ElseIf NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "2" Then
            ds.Tables("M_HtsB04").Rows(0).Item("TokiriekiSogaku") = NullReplace.NDec(ds.Tables("M_HtsB04").Rows(0).Item("TokiriekiNozeiJuto"))
        End If

        Return ds

    End Function

    ''' <summary>
    ''' 課税所得(控除負担税額前)を計算
    ''' </summary>
    ''' <remarks>利益積立金テーブルへ反映する金額を計算</remarks>
    Function NozeiJutoKuriireCalc2(ByVal UserContext As UserContextData _
                                   , ByVal ds As DataSet _
                                   , ByVal JigyoZeiInclude As Boolean) As DataSet


        Dim M_HtsBeppyoRelationRow As DataRow = ds.Tables("M_HtsBeppyoRelation").Rows(0)

        If Not NullReplace.NBool(M_HtsBeppyoRelationRow("ShotokuCalcNozeiJutoKbn")) Then '所得の金額の計算書(納税充当金の額の記載あり)
            Return ds
        End If

        'B05x02 ( 既に納付した留保税額の計算 MABU006 )
        '課目金額の計算
        With ds.Tables("M_HtsB05x02").Rows(0)
            '='@dds('d_dofukenkakuteitokihasseinofuzei',lp_dive,line_dive1)+@dds('d_shichosonkakuteitokihasseinofuzei',lp_dive,line_dive1)
            .Item("KuriireNozeiJutoKin") = NullReplace.NDec(.Item("DofukenKakuteiToukiHasseiNoufuZei")) + NullReplace.NDec(.Item("ShichosonKakuteiToukiHasseiNoufuZei"))

            '='if$(@dds('h_hojinkakuteitokihasseizei') < 0 ; "-" + '@dds('h_hojinkakuteitokihasseizei') ; str$(@dds('h_hojinkakuteitokihasseizei'))))+line1'
            If NullReplace.NDec(.Item("HojinKakuteiToukiHasseiZei")) > 0 Then
                '法人税申告書（別表五（二））の既に納付した法人税のうち当期の納税充当金から支払われたと見られる金額の上記⑥欄＞0
                .Item("KuriireNozeiJutoKin") = NullReplace.NDec(.Item("KuriireNozeiJutoKin")) + NullReplace.NDec(.Item("HojinKakuteiToukiHasseiZei"))
            End If
            ' The transfer is built up in steps: the prefectural plus municipal amounts, plus
            ' HojinKakuteiToukiHasseiZei only when it is positive, plus the enterprise tax and
            ' special enterprise tax final payments only when ShomenTeishutsu30Jo is set. For
            ' example, 50,000 + 20,000 with a corporate amount of −30,000 gives 70,000, and with a
            ' corporate amount of 100,000 it gives 170,000.
            If NullReplace.NBool(ds.Tables("M_HtsB010Common").Rows(0).Item("ShomenTeishutsu30Jo")) = True Then
                '事業税及び特別法人事業税の確定納付額を含めて計算
                .Item("KuriireNozeiJutoKin") = NullReplace.NDec(.Item("KuriireNozeiJutoKin")) + NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyokakuteiNofu")) + NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetsukakuteiNofu"))
            End If
        End With

        ' TokiriekiSogaku is recomputed from the freshly built transfer, overwriting what
        ' NozeiJutoKuriireCalc1 wrote. TokiriekiRyuho is derived from it by subtracting the
        ' outflow dividend and other outflows, so these two lines must stay in this order.
        With ds.Tables("M_HtsB04").Rows(0)
            .Item("TokiriekiSogaku") = NullReplace.NDec(.Item("TokiriekiNozeiJuto")) - NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireNozeiJutoKin"))
            .Item("TokiriekiRyuho") = NullReplace.NDec(.Item("TokiriekiSogaku")) - NullReplace.NDec(.Item("TokiriekiShagaiHaito")) - NullReplace.NDec(.Item("TokiriekiShagaiOther"))

            '【追加】2011/08/30
            .Item("SonkinSannyuNozeiJutoKinSogaku") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireNozeiJutoKin"))
            ' The same transfer amount goes into both the total column and the retained column of
            ' the tax-provision addition, and it has to be set before the totals below read those
            ' fields.
            .Item("SonkinSannyuNozeiJutoKinRyuho") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireNozeiJutoKin"))
            Dim KasanTotalSogaku As Decimal = 0
            ' Every row of M_HtsB04KasanMeisai is summed without filtering, so the detail adds to
            ' both totals whatever rows the table holds.
            For Each row As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
                KasanTotalSogaku += NullReplace.NDec(row.Item("KasanMeisaiSogaku"))
            Next
            ' The total column adds seven fixed items plus the detail sum. The retained column
            ' below adds only four fixed items (corporate tax, prefectural tax, tax provision and
            ' excess depreciation) plus its own detail sum.
            .Item("KasanTotalSogaku") = _
                    NullReplace.NDec(.Item("SonkinSannyuHojinZeiSogaku")) _
                    + NullReplace.NDec(.Item("SonkinSannyuDofukemminZeiSogaku")) _
                    + NullReplace.NDec(.Item("SonkinSannyuNozeiJutoKinSogaku")) _
                    + NullReplace.NDec(.Item("SonkinSannyuFutaizeiSogaku")) _
                    + NullReplace.NDec(.Item("ShokyakuChokagakuSogaku")) _
                    + NullReplace.NDec(.Item("SonkinFusannyuYakuinKyuyoSogaku")) _
                    + NullReplace.NDec(.Item("SonkinFusannyuKousaihiSogaku")) _
                    + KasanTotalSogaku

            Dim KasanTotalRyuho As Decimal = 0
            For Each row As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
                KasanTotalRyuho += NullReplace.NDec(row.Item("KasanMeisaiRyuho"))
            Next
            .Item("KasanTotalRyuho") = _
                    NullReplace.NDec(.Item("SonkinSannyuHojinZeiRyuho")) _
                    + NullReplace.NDec(.Item("SonkinSannyuDofukemminZeiRyuho")) _
                    + NullReplace.NDec(.Item("SonkinSannyuNozeiJutoKinRyuho")) _
                    + NullReplace.NDec(.Item("ShokyakuChokagakuRyuho")) _
                    + KasanTotalRyuho

            ' KuriireTotal must be written before KimatsuNozeiJutoKin reads it. The closing
            ' provision is opening plus transfers minus drawdowns: for example, 200,000 + 170,000
            ' − 150,000 = 220,000.
            ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireNozeiJutoKin")) + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireKamokuKin"))
            ds.Tables("M_HtsB05x02").Rows(0).Item("KimatsuNozeiJutoKin") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KishuNozeiJutoKin")) + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("KuriireTotal")) - NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("TorikuzushiTotal"))

        End With

        Return ds

    End Function

#End Region

#Region " 欠損金等の計算 "
    ''' <summary>
    ''' Produces two check differences in M_HtsBasicInfo, each of which is 0 when its two sides
    ''' match. KenzanSagaku compares the retained-earnings closing total with the opening total plus
    ''' retained income minus the interim/final taxes: 1,000,000 + 400,000 − 150,000 = 1,250,000,
    ''' set against a closing total of 1,250,000, gives 0. KanpzeikinSagaku compares the refunds
    ''' found in the retained-earnings detail with the refund taxes in M_HtsB05x02.
    ''' </summary>
    Function KenzanCalc(ByVal UserContext As UserContextData _
                        , ByVal ds As DataSet) As DataSet

        '(中間)確定申告時点の中間納付額等
        ds.Tables("M_HtsBasicInfo").Rows(0).Item("ChukanKakuteiTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinTotalToukiHasseiZei")) + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("DofukenTotalToukiHasseiZei")) + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("ShichosonTotalToukiHasseiZei"))

        '控除所得金額
        Dim KojoShotokuKingaku As Decimal = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0).Item("RiekiTsumitateKishuTsumitateTotal")) _
                                    + NullReplace.NDec(ds.Tables("M_HtsB04").Rows(0).Item("ShotokuKingakuRyuho")) _
                                    - NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ChukanKakuteiTotal"))

        '検算差額
        ds.Tables("M_HtsBasicInfo").Rows(0).Item("KenzanSagaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0).Item("RiekiTsumitateSashihikiTsumitateTotal")) - KojoShotokuKingaku

        Dim ShichosonKampuKin As Decimal
        Dim DofukenKampuKin As Decimal
        Dim HojinKampuKin As Decimal
        Dim MeisaiTotal As Decimal
        Dim RiekiTsumitate_Houjinbetsu As String
        Dim RiekiTsumitate_Dofukenbetsu As String
        Dim RiekiTsumitate_Shichosonbetsu As String

        Dim KampuKinTotal As Decimal
        Dim KampuZeiTotal As Decimal

        ' The category names are trimmed so that they can be compared with the TRIM(KbnName) used
        ' in the filters below.
        RiekiTsumitate_Houjinbetsu = Trim(NullReplace.NStr(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("RiekiTsumitateKampuHojinName")))
        RiekiTsumitate_Dofukenbetsu = Trim(NullReplace.NStr(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("RiekiTsumitateKampuDofukenName")))
        RiekiTsumitate_Shichosonbetsu = Trim(NullReplace.NStr(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("RiekiTsumitateKampuShichosonName")))

        'DS作成
        Dim dv As New DataView(ds.Tables("M_HtsB05x01Meisai"))
        ' Sorting by MeisaiID makes "the first matching row" in the loops below a fixed choice.
        dv.Sort = "MeisaiID"

        '法人税の還付金額
        MeisaiTotal = 0
        ' Single quotes in the office ID and category name are doubled so they stay inside the
        ' filter's string literals; NaibuID is inserted unquoted, as a number.
        dv.RowFilter = "JimushoID = '" & Replace(UserContext.JimushoID, "'", "''") & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND TRIM( KbnName ) = '" & Replace(RiekiTsumitate_Houjinbetsu, "'", "''") & "'"
        ' The loop stops at the first row whose running total is non-zero, so the result is that
        ' row's KichuZoka, not a sum of all matching rows. Zero rows before it add nothing, and
        ' with no match the result stays 0.
        For Each Or_2Row As DataRowView In dv
            MeisaiTotal += NullReplace.NDec(Or_2Row("KichuZoka"))

            If MeisaiTotal <> 0 Then
                Exit For
            End If

        Next
        HojinKampuKin = MeisaiTotal

        '市町村民税の還付金額
        MeisaiTotal = 0
        ' The same filter and first-non-zero rule are reused with the municipal category name, and
        ' then the prefectural one; each assignment to RowFilter replaces the previous filter.
        dv.RowFilter = "JimushoID = '" & Replace(UserContext.JimushoID, "'", "''") & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND TRIM( KbnName ) = '" & Replace(RiekiTsumitate_Shichosonbetsu, "'", "''") & "'"
        For Each Or_2Row As DataRowView In dv
            MeisaiTotal += NullReplace.NDec(Or_2Row("KichuZoka"))
            If MeisaiTotal <> 0 Then
                Exit For
            End If
        Next
        ShichosonKampuKin = MeisaiTotal

        '都道府県民税の還付金額
        MeisaiTotal = 0
        dv.RowFilter = "JimushoID = '" & Replace(UserContext.JimushoID, "'", "''") & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND TRIM( KbnName ) = '" & Replace(RiekiTsumitate_Dofukenbetsu, "'", "''") & "'"
        For Each Or_2Row As DataRowView In dv
            MeisaiTotal += NullReplace.NDec(Or_2Row("KichuZoka"))
            If MeisaiTotal <> 0 Then
                Exit For
            End If
        Next
        DofukenKampuKin = MeisaiTotal

        KampuKinTotal = HojinKampuKin + ShichosonKampuKin + DofukenKampuKin

        ' ******************************************************
        '  還付有の場合、減算と逆になるよう-1を掛ける
        ' ******************************************************
        KampuZeiTotal = NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("DofukenKakuteiToukiHasseiKampuZei")) * (-1) _
                        + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("ShichosonKakuteiToukiHasseiKampuZei")) * (-1)

        ' The prefectural and municipal refund taxes are always negated, while the two corporate
        ' amounts are negated and added only when they are negative, so a positive corporate
        ' amount contributes nothing. For example, −10,000, −5,000 and −30,000 give 45,000; with
        ' 45,000 of refunds found above, KanpzeikinSagaku is 0.
        If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinKakuteiToukiHasseiZei")) < 0 Then
            KampuZeiTotal = KampuZeiTotal + (NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinKakuteiToukiHasseiZei")) * (-1))
        End If

        If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinKakuteiToukiHasseiZeiKampu")) < 0 Then
            KampuZeiTotal = KampuZeiTotal + (NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0).Item("HojinKakuteiToukiHasseiZeiKampu")) * (-1))
        End If

        ds.Tables("M_HtsBasicInfo").Rows(0).Item("KanpzeikinSagaku") = KampuKinTotal - KampuZeiTotal

        Return ds

    End Function

#End Region

#Region " 月数計算 "
    '償却月数を計算する
    Function ShokyakuTsukisu(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ds As DataSet, ByVal jigyoKyoyoDate As Date) As Integer

        ' Counts the months in FromDate to ToDate for an asset placed in service on
        ' jigyoKyoyoDate. Thirteen one-month windows are built counting back from a closing date,
        ' and those that overlap the period are counted; if the asset entered service inside the
        ' period, a window also has to end on or after that date. A month in which the asset
        ' enters service therefore counts in full.
        Assert(ds.Tables("M_CmmKomonsakiInfo") IsNot Nothing, "M_CmmKomonsakiInfo テーブルは必須です。")

        Dim ShimebiMonth As Integer = NullReplace.NInt(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ShimebiMonth"))
        Dim ShimebiDay As Integer = NullReplace.NInt(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ShimebiDay"))

        ' mirokuji is set when the asset was in service before the period starts, and in that case
        ' the in-service date plays no part in the window test. An in-service date after ToDate
        ' returns 0 at once.
        Dim mirokuji As Boolean = False
        If jigyoKyoyoDate.Date < FromDate.Date Then
            '開始日より前に事業供用日が存在する場合
            '開始月数の補正は行わない
            mirokuji = True
        Else
            If jigyoKyoyoDate.Date > ToDate.Date Then
                '終了日より後に事業供用日が存在する場合
                Return 0
            End If
        End If

        ' The windows are counted back from this date, and GetShimeDate never returns a date
        ' earlier than ToDate.
        Dim FilterToDate As Date = GetShimeDate(FromDate, ToDate, ShimebiMonth, ShimebiDay)

        ' 条件に一致する数を算出する
        Dim count As Integer = 0
        Dim i As Integer = 0
        ' Month holds the last day of the closing date's month, so the test inside the loop
        ' detects a month-end closing date.
        Dim Month As Integer = Matsubi(FilterToDate)
        Dim KaishibiFrom As Date
        If jigyoKyoyoDate.Date < FromDate.Date Then
            '開始日より前に事業供用日が存在する場合は、期首を開始日として扱う
            KaishibiFrom = FromDate.Date
        Else
            '事業供用日を開始日とする
            KaishibiFrom = jigyoKyoyoDate
        End If

        ' i runs from 0 to 12, giving thirteen windows; the tests below decide which of them
        ' count.
        Do While 12 >= i
            Dim FilterToTargeDate As Date
            Dim FilterFromTargeDate As Date

            '締め日から一ヶ月単位で遡る
            If FilterToDate.Day = Month Then
                ' For a month-end closing date, each window is a whole calendar month: its end is
                ' the last day of the month i months back, and its start is the day after that end
                ' moved back one month. Counting back from 2025/3/31 gives 2025/3/1–3/31, then
                ' 2025/2/1–2/28, and so on. The else branch would give 2025/1/29–2/28 for i = 1
                ' instead, because AddMonths clamps the 31st to the 28th.
                Dim y As Integer = FilterToDate.AddMonths(i * -1).Year
                Dim m As Integer = FilterToDate.AddMonths(i * -1).Month

                FilterToTargeDate = New Date(y, m, Matsubi(y, m))
                FilterFromTargeDate = FilterToTargeDate.AddDays(1).AddMonths(-1)
            Else
                ' For other closing days, each window runs from the day after the same day one
                ' month earlier up to that day. A closing date of 2025/3/20 gives 2025/2/21–3/20
                ' for i = 0.
                FilterToTargeDate = FilterToDate.AddMonths(i * -1)
                FilterFromTargeDate = FilterToTargeDate.AddMonths(-1).AddDays(1)
            End If

            ' Take a period of 2024/4/1–2025/3/31 closing on 3/31. With an in-service date before
            ' 2024/4/1, the windows from April 2024 through March 2025 count, giving 12; the i =
            ' 12 window ends on 2024/3/31, before FromDate, and is left out. With an in-service
            ' date of 2024/10/15, only windows ending on or after that date count, October 2024
            ' through March 2025, giving 6.
            If mirokuji = True Then
                '対象月が期間内に存在する場合
                If FromDate.Date <= FilterToTargeDate.Date AndAlso FilterFromTargeDate.Date <= ToDate.Date Then
                    count += 1
                End If
            Else
                '対象月が事業供用日以降かつ期間内に存在する場合
                If KaishibiFrom.Date <= FilterToTargeDate.Date AndAlso FromDate.Date <= FilterToTargeDate.Date _
                AndAlso FilterFromTargeDate.Date <= ToDate.Date _
                AndAlso FromDate.Date <= KaishibiFrom.Date AndAlso KaishibiFrom.Date <= ToDate.Date Then
                    count += 1
                End If
            End If

            i += 1
        Loop

        Return count

    End Function

    ''' <summary>
    ''' Resolves the configured closing month and day to a date on or after FromDate, then raises it
    ''' to ToDate if it is still earlier. Zero in either setting uses ToDate, and a 2/29 closing
    ''' falls back to 2/28 in non-leap years. For example, with FromDate 2024/4/1 and a 2/29
    ''' closing, 2024/2/29 is before FromDate and 2025 is not a leap year, so the date becomes
    ''' 2025/2/28; with ToDate 2025/3/31 the result is 2025/3/31.
    ''' </summary>
    Private Function GetShimeDate(ByVal FromDate As Date, ByVal ToDate As Date, ByVal shimeMonth As Integer, ByVal shimeDay As Integer) As Date

        Dim shimeDate As Date
        If shimeMonth = 0 OrElse shimeDay = 0 Then
            'ゼロは未設定として終了日を使用する
            shimeDate = ToDate.Date
        ElseIf shimeMonth = 2 AndAlso shimeDay = 29 Then
            If Date.IsLeapYear(FromDate.Year) = True Then
                shimeDate = New Date(FromDate.Year, shimeMonth, shimeDay)
            Else
                shimeDate = New Date(FromDate.Year, shimeMonth, 28)
            End If

            If shimeDate < FromDate Then
                '締め日が開始日より前の場合は翌年の2月末とする
                If Date.IsLeapYear(FromDate.Year + 1) = True Then
                    shimeDate = New Date(FromDate.Year + 1, shimeMonth, shimeDay)
                Else
                    shimeDate = New Date(FromDate.Year + 1, shimeMonth, 28)
                End If
            End If
        Else
            ' Other settings use FromDate's year and move one year forward when that lands before
            ' FromDate: a 3/31 closing with FromDate 2024/4/1 becomes 2025/3/31.
            shimeDate = New Date(FromDate.Year, shimeMonth, shimeDay)
            If shimeDate < FromDate Then
                '設定された締め日が開始日より小さい場合
                '一年加算する
                shimeDate = shimeDate.AddYears(1)
            End If
        End If

        If shimeDate.Date < ToDate.Date Then
            '締め日が終了日より前の場合は終了日とする
            shimeDate = ToDate.Date
        End If

        Return shimeDate

    End Function

    ''' <summary>
    ''' Returns the number of days in the date's month, which is also the day number of its last
    ''' day.
    ''' </summary>
    Private Function Matsubi(ByVal value As Date) As Integer

        Return Matsubi(value.Year, value.Month)

    End Function

    ''' <summary>
    ''' February follows Date.IsLeapYear, so 2024 gives 29 and 2025 gives 28; any month not listed
    ''' in the two cases above yields 30.
    ''' </summary>
    Private Function Matsubi(ByVal year As Integer, ByVal month As Integer) As Integer

        Select Case month
            Case 1, 3, 5, 7, 8, 10, 12
                Return 31
            Case 2
                If Date.IsLeapYear(year) Then
                    Return 29
                Else
                    Return 28
                End If
            Case Else
                Return 30
        End Select

    End Function
#End Region

#Region "所得税額の控除限度額の計算用ロジック"
    ''' <summary>
    ''' 所得税額の控除限度額の計算にかかわる割合区分を取得する
    ''' </summary>
    Function GetShotokuKojoGendoWariaiKbn(ByVal UserContext As UserContextData, ByVal ds As DataSet) As String
        ' Codes are computed only when ShotokuKojoGendoWariaiKbnUwagakiKbn is off. A
        ' HiChushoHojinKbn of "1" gives "4" whatever the capital. Otherwise, HojinKbn "0" and "4"
        ' go by capital: 100,000,000 or less gives "0", and more gives "4", as in HasChushoKigyo.
        ' HojinKbn "1", "2" and "3" give "0".
        Dim M_HtsB07x01Row As DataRow = ds.Tables("M_HtsB07x01").Rows(0)

        If NullReplace.NBool(M_HtsB07x01Row("ShotokuKojoGendoWariaiKbnUwagakiKbn")) = False Then
            Dim HiChushoHojinKbn As String = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HiChushoHojinKbn"))
            If HiChushoHojinKbn = "1" Then Return "4"
            Dim HojinKbn As String = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn"))
            Select Case HojinKbn
                Case "0" '内国法人（公益法人等、人格のない社団等を除く）
                    If NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin")) <= 100000000 Then
                        Return "0" '資本金の額が1億円以下の法人
                    Else
                        Return "4" '上記以外の法人
                    End If
                Case "1" '内国法人（公益法人等）
                    Return "0" '適用しない
                Case "2" '内国法人（人格のない社団等）
                    Return "0" '適用しない
                Case "3" '内国法人（通常）
                    Return "0" '適用しない
                Case "4" '外国法人
                    If NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin")) <= 100000000 Then
                        Return "0" '資本金の額が1億円以下の法人
                    Else
                        Return "4" '上記以外の法人
                    End If
            End Select
        End If
    End Function
#End Region

#Region " 特定内国法人属性かどうか "
    ''' <summary>
    ''' Returns True as soon as any listed amount in row 0 of M_HtsC06x05x02x02 is non-zero, and
    ''' False only when every one of them is zero. The three foreign amounts (compensation, net
    ''' interest and net rent) count only when their own Kbn flag is set. The remaining amounts
    ''' count unconditionally, and their sign does not matter.
    ''' </summary>
    Function GetTokuteiNaikokuHojinKbn(ByVal userContext As UserContextData, ByVal ds As DataSet) As Boolean

        Dim M_HtsC06x05x02x02Row As DataRow = ds.Tables("M_HtsC06x05x02x02").Rows(0)

        If NullReplace.NBool(M_HtsC06x05x02x02Row("ForeignHoshuKyuyoGakuKbn")) = True Then
            If NullReplace.NDec(M_HtsC06x05x02x02Row("ForeignHoshuKyuyoGaku")) <> 0 Then
                Return True
            End If
        End If
        If NullReplace.NBool(M_HtsC06x05x02x02Row("ForeignJunShiharaiRishiGakuKbn")) = True Then
            If NullReplace.NDec(M_HtsC06x05x02x02Row("ForeignJunShiharaiRishiGaku")) <> 0 Then
                Return True
            End If
        End If
        If NullReplace.NBool(M_HtsC06x05x02x02Row("ForeignJunShiharaiChinshakuGakuKbn")) = True Then
            If NullReplace.NDec(M_HtsC06x05x02x02Row("ForeignJunShiharaiChinshakuGaku")) <> 0 Then
                Return True
            End If
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("ForeignTannendoSonekiGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("ForeignKimatsuJugyosha")) <> 0 Then
            Return True
        End If

        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiRingyoHoshuKyuyoGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiRingyoJunShiharaiRishiGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiRingyoJunShiharaiChinshakuGaku")) <> 0 Then
            Return True
        End If

        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiKobutsuHoshuKyuyoGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiKobutsuJunShiharaiRishiGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiKobutsuJunShiharaiChinshakuGaku")) <> 0 Then
            Return True
        End If

        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiNogyoHoshuKyuyoGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiNogyoJunShiharaiRishiGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("HikazeiNogyoJunShiharaiChinshakuGaku")) <> 0 Then
            Return True
        End If

        If NullReplace.NDec(M_HtsC06x05x02x02Row("SanteiHoshuKyuyoGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("SanteiJunShiharaiRishiGaku")) <> 0 Then
            Return True
        End If
        If NullReplace.NDec(M_HtsC06x05x02x02Row("SanteiJunShiharaiChinshakuGaku")) <> 0 Then
            Return True
        End If

        If NullReplace.NDec(M_HtsC06x05x02x02Row("SeisanShunyuGaku")) <> 0 Then
            Return True
        End If

        If NullReplace.NDec(M_HtsC06x05x02x02Row("KazeiStandardKobutsuGaku")) <> 0 Then
            Return True
        End If

        Return False

    End Function
#End Region

#Region " 還付請求年度の判定"
    Function JudgeKampuSeikyuNendo(ByVal usercontext As UserContextData) As String
        Return "0"
    End Function

#End Region

#Region " 税額の内訳の申告税額の表示用"

    ''' <summary>
    ''' 表示見出し（申告税額）表示用内訳用データを取得する。
    ''' </summary>
    Function GetTeishutsuKenzeiNameListFromHtsChiho(userContext As UserContextData) As ArrayList

        ' 地方の個別事項シート用データアクセスクラスの生成
        Dim logicHtsBasicInfo As HtsBasicInfoDac = New HtsBasicInfoDac()
        ' M_HtsBasicInfo is loaded for the client, and JigyoYoshikiKbn then picks the data access
        ' class: "0" reads through HtsC06Dac and any other value through HtsC06Sono2Dac. Both
        ' reads pass the office ID, internal ID and sub-system version, with Nothing for the two
        ' middle arguments.
        Dim dsKojijkou As DataSet = New DataSet

        ' 内訳用データセットの生成
        Dim dsUchiwake As DataSet = New DataSet

        ' 内訳用データ格納用配列の作成
        Dim arTeishutuKenzeiNamelist As New ArrayList

        ' 地方の個別事項データ取得時に使用する事業様式区分を格納する
        Dim jigyoYoshikiKbn As String

        '----------------------------------
        ' 処理開始
        '----------------------------------
        '地方の個別事項シート取得
        dsKojijkou = logicHtsBasicInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        ' アクティブシートの確認
        If dsKojijkou IsNot Nothing Then
            ' With no basic-info row, no second read happens and the method returns an empty list.
            If dsKojijkou.Tables("M_HtsBasicInfo").Rows.Count <> 0 Then

                ' 事業様式区分に応じてデータアクセスクラスを生成する
                jigyoYoshikiKbn = NullReplace.NStr(dsKojijkou.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoYoshikiKbn"))
                If jigyoYoshikiKbn = "0" Then
                    '個人

                    ' 地方の写シート１号様式用データアクセスクラスの生成
                    Dim logicHtsChiho1Sho2ShokuHyo As HtsC06Dac = New HtsC06Dac

                    ' 内訳用データの取得
                    dsUchiwake = logicHtsChiho1Sho2ShokuHyo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

                Else
                    '法人
                    ' 地方の写シート１号様式用データアクセスクラスの生成
                    Dim logicHtsChiho1Sho2ShokuHyo As HtsC06Sono2Dac = New HtsC06Sono2Dac

                    ' 内訳用データの取得
                    dsUchiwake = logicHtsChiho1Sho2ShokuHyo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

                End If

                ' 内訳用データのチェック
                If dsUchiwake IsNot Nothing AndAlso dsUchiwake.Tables.Count <> 0 AndAlso dsUchiwake.Tables(0).Rows.Count() <> 0 Then
                    ' Names are taken from the first table of the result in row order, with
                    ' duplicates kept, and are added as stored, without passing through
                    ' NullReplace.
                    For Each row As DataRow In dsUchiwake.Tables(0).Rows
                        ' 表示用配列への格納
                        arTeishutuKenzeiNamelist.Add(row("TeishutsuKenzeiName"))

                    Next
                End If
            End If
        End If

        ' 配列の返却
        Return arTeishutuKenzeiNamelist


    End Function

#End Region

#End Region

End Class
End Namespace

' Fills the retained-earnings and capital sections of the first M_HtsB05x01 row from other
' schedule tables held in one shared DataSet. CalcControl drives the whole chain: it runs other
' calc-logic classes in a fixed order, each taking and returning the same DataSet, and then comes
' back to this class for the transfer step and the totals. Calc1 sets the opening balances. Calc2,
' through AfterKaiseiCalc2, sets the period movements, the closing balances and two capital
' figures on M_HtsBasicInfo. Calc2 reads totals that Calc1 writes, so Calc1 must run first. The
' single-row tables are read at row 0, so each of them must hold at least one row.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.BusinessLogic2025
<ClassVersionAttribute("11.4.0")>
Partial Public Class HtsB05x01CalcLogic
    Inherits BusinessLogicBase

#Region "CalcControl"
    ''' <summary>
    ''' Each step replaces ds with the DataSet the called logic returns, so later steps work on the
    ''' result of earlier ones. Calls run in the order written here, which differs from the step
    ''' numbers in the comments, so moving a call changes what the next call is given.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' ﾋﾞｼﾞﾈｽﾛｼﾞｯｸｹﾞｰﾄｳェｲ
        Dim m_HtsB04CalcLogic As HtsB04CalcLogic


        '２．税金及び納税充当金の計算------------------------------------------------------------------
        Dim m_HtsB05x02CalcLogic As HtsB05x02CalcLogic
        ' This same instance is used again for Calc2 after the B04 step.
        m_HtsB05x02CalcLogic = New HtsB05x02CalcLogic
        ds = m_HtsB05x02CalcLogic.Calc1(UserContext, ds)

        '３．利益積立金額及び欠損金の計算------------------------------------------------------------------
        Dim m_HtsB05x01CalcLogic As HtsB05x01CalcLogic
        ' A separate instance of this class is created rather than calling Calc1 on Me. That
        ' instance also runs CalcTenki and Calc2 at the end.
        m_HtsB05x01CalcLogic = New HtsB05x01CalcLogic
        ds = m_HtsB05x01CalcLogic.Calc1(UserContext, ds)

        '６－１　転記テーブル(16x01)への転記（退職給与引当金の当期認容額又は当期損金算入限度額）-（利益積立金額－民）
        Dim m_HtsB16x01CalcLogic As HtsB16x01CalcLogic
        m_HtsB16x01CalcLogic = New HtsB16x01CalcLogic
        ds = m_HtsB16x01CalcLogic.Calc(UserContext, ds)
        '６－２　転記テーブル(16x02)への転記（賞与引当金の当期認容額又は当期損金算入限度額）-（利益積立金額－民）
        Dim m_HtsB16x02CalcLogic As HtsB16x02CalcLogic
        m_HtsB16x02CalcLogic = New HtsB16x02CalcLogic
        ds = m_HtsB16x02CalcLogic.Calc(UserContext, ds)
        '６－３　転記テーブル(16x04)への転記（貸倒引当金の当期認容額又は当期損金算入限度額）-（利益積立金額－民）
        Dim m_HtsB16x04CalcLogic As HtsB16x04CalcLogic
        m_HtsB16x04CalcLogic = New HtsB16x04CalcLogic
        ds = m_HtsB16x04CalcLogic.Calc(UserContext, ds)
        '６－４　転記テーブル(16x06)への転記（返品調整引当金の当期認容額又は当期損金算入限度額）-（利益積立金額－民）
        Dim m_HtsB16x06CalcLogic As HtsB16x06CalcLogic
        m_HtsB16x06CalcLogic = New HtsB16x06CalcLogic
        ds = m_HtsB16x06CalcLogic.Calc(UserContext, ds)
        '６－５　転記テーブル(16x08)への転記（違約金等の返還による収入額の区分等）
        Dim m_HtsB16x08CalcLogic As HtsB16x08CalcLogic
        m_HtsB16x08CalcLogic = New HtsB16x08CalcLogic
        ds = m_HtsB16x08CalcLogic.Calc(UserContext, ds)

        '５－３　損金経理による引当金及び準備金繰入額等の計算（別表十五）-（利益積立金額－民）
        Dim m_HtsB15CalcLogic As HtsB15CalcLogic
        m_HtsB15CalcLogic = New HtsB15CalcLogic
        ds = m_HtsB15CalcLogic.Calc(UserContext, ds)

        '４．控除税額に係る計算----------------------------------------------------------------------------
        '４－３　控除対象地方税額（個人・法人）の計算-（利益積立金額－民）
        Dim m_HtsB11x01CalcLogic As HtsB11x01CalcLogic
        m_HtsB11x01CalcLogic = New HtsB11x01CalcLogic
        ds = m_HtsB11x01CalcLogic.Calc(UserContext, ds)

        '４－４　控除対象地方税（還付）の計算-（利益積立金額－民）
        Dim m_HtsB11x01x02CalcLogic As HtsB11x01x02CalcLogic
        m_HtsB11x01x02CalcLogic = New HtsB11x01x02CalcLogic
        ds = m_HtsB11x01x02CalcLogic.Calc(UserContext, ds)

        '４－２　外国税額控除額（発生・使用）の計算-（利益積立金額－民）
        Dim m_HtsB11x02CalcLogic As HtsB11x02CalcLogic
        m_HtsB11x02CalcLogic = New HtsB11x02CalcLogic
        ds = m_HtsB11x02CalcLogic.Calc(UserContext, ds)

        '４－１　所得税額控除額の計算-（利益積立金額－民）
        Dim m_HtsB08x01CalcLogic As HtsB08x01CalcLogic
        m_HtsB08x01CalcLogic = New HtsB08x01CalcLogic
        ds = m_HtsB08x01CalcLogic.Calc(UserContext, ds)


        m_HtsB04CalcLogic = New HtsB04CalcLogic
        ' ShotokuCalcStyleKbn from the first M_HtsBeppyoRelation row picks the B04 calculation: 0
        ' runs Calc1Seishiki, and every other value runs Calc1Kani.
        If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = 0 Then
            ds = m_HtsB04CalcLogic.Calc1Seishiki(UserContext, ds)
        Else
            ds = m_HtsB04CalcLogic.Calc1Kani(UserContext, ds)
        End If

        'Ⅱ繰越損益金・納税充当金の計算
        '---------------------------------------------------------------------------------------------------------------
        ds = m_HtsB05x02CalcLogic.Calc2(UserContext, ds)

        'Ⅲ利益積立金額及び資本積立金額の計算
        '---------------------------------------------------------------------------------------------------------------
        ds = m_HtsB05x01CalcLogic.CalcTenki(UserContext, ds)
        ' Calc2 runs after CalcTenki and the B05x02 Calc2 step, so its closing figures are
        ' computed from the DataSet those calls return.
        ds = m_HtsB05x01CalcLogic.Calc2(UserContext, ds)

        Return ds

    End Function
#End Region

#Region "CalcBeppyo"
    ''' <summary>
    ''' Recomputes only this schedule, running Calc1 then Calc2 on this instance. It skips the other
    ''' logic classes and CalcTenki that CalcControl runs, so it works from whatever the other
    ''' tables currently hold.
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        'Ⅲ利益積立金額及び資本積立金額の計算

        '１．期首現在の繰越額等------------------------------------------------------------------
        ds = Calc1(UserContext, ds)

        '２．当期中の増減額----------------------------------------------------------------------
        ds = Calc2(UserContext, ds)

        Return ds

    End Function
#End Region

#Region "Calc1"
    ''' <summary>
    ''' Builds the opening column. The tax-reserve opening comes from M_HtsB05x02 row 0, and the
    ''' three unpaid-tax openings are sums of positive source amounts. The opening total adds the
    ''' reserve, every detail row's KishuTsumitate, the carry-forward and the tax reserve, then
    ''' subtracts the three unpaid-tax openings.
    ''' </summary>
    Public Function Calc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim i As Integer
        Dim RiekiTsumitateKishuTsumitate As Decimal
        Dim MinoHojinKishuTsumitate As Decimal, MinoDofukenKishuTsumitate As Decimal, MinoShichosonKishuTsumitate As Decimal
        Dim drTarget As DataRow, drSource As DataRow

        drTarget = ds.Tables("M_HtsB05x01").Rows(0)

        drSource = ds.Tables("M_HtsB05x02").Rows(0)
        ' The value is copied without NDec, so a DBNull in the source stays DBNull here; the total
        ' below reads it through NDec.
        drTarget("NozeiKishuTsumitate") = drSource("KishuNozeiJutoKin")
        ' The unpaid-tax openings are rebuilt only when RiekiTsumitateMinouZeiKbn is set.
        ' Otherwise the three Mino...KishuTsumitate columns keep what they already hold, and they
        ' still enter the total. Only positive amounts are added: Hojin1KishuMinouZeiKampu -100,
        ' Hojin1KishuMinouZei 500, Hojin2KishuMinouZeiKampu 200 and Hojin2KishuMinouZei 0 give
        ' 700.
        If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("RiekiTsumitateMinouZeiKbn")) Then
            If NDec(drSource("Hojin1KishuMinouZeiKampu")) > 0 Then MinoHojinKishuTsumitate = MinoHojinKishuTsumitate + NDec(drSource("Hojin1KishuMinouZeiKampu"))
            If NDec(drSource("Hojin1KishuMinouZei")) > 0 Then MinoHojinKishuTsumitate = MinoHojinKishuTsumitate + NDec(drSource("Hojin1KishuMinouZei"))
            If NDec(drSource("Hojin2KishuMinouZeiKampu")) > 0 Then MinoHojinKishuTsumitate = MinoHojinKishuTsumitate + NDec(drSource("Hojin2KishuMinouZeiKampu"))
            If NDec(drSource("Hojin2KishuMinouZei")) > 0 Then MinoHojinKishuTsumitate = MinoHojinKishuTsumitate + NDec(drSource("Hojin2KishuMinouZei"))
            drTarget("MinoHojinKishuTsumitate") = MinoHojinKishuTsumitate
        End If
        ' Same flag and positive-only rule as the Hojin block, applied to the Dofuken columns. The
        ' accumulator is a local variable, so it starts at 0 on each call.
        If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("RiekiTsumitateMinouZeiKbn")) Then
            If NDec(drSource("Dofuken1KishuMinouZeiKampu")) > 0 Then MinoDofukenKishuTsumitate = MinoDofukenKishuTsumitate + NDec(drSource("Dofuken1KishuMinouZeiKampu"))
            If NDec(drSource("Dofuken1KishuMinouZei")) > 0 Then MinoDofukenKishuTsumitate = MinoDofukenKishuTsumitate + NDec(drSource("Dofuken1KishuMinouZei"))
            If NDec(drSource("Dofuken2KishuMinouZeiKampu")) > 0 Then MinoDofukenKishuTsumitate = MinoDofukenKishuTsumitate + NDec(drSource("Dofuken2KishuMinouZeiKampu"))
            If NDec(drSource("Dofuken2KishuMinouZei")) > 0 Then MinoDofukenKishuTsumitate = MinoDofukenKishuTsumitate + NDec(drSource("Dofuken2KishuMinouZei"))
            drTarget("MinoDofukenKishuTsumitate") = MinoDofukenKishuTsumitate
        End If
        If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("RiekiTsumitateMinouZeiKbn")) Then
            If NDec(drSource("Shichoson1KishuMinouZeiKampu")) > 0 Then MinoShichosonKishuTsumitate = MinoShichosonKishuTsumitate + NDec(drSource("Shichoson1KishuMinouZeiKampu"))
            If NDec(drSource("Shichoson1KishuMinouZei")) > 0 Then MinoShichosonKishuTsumitate = MinoShichosonKishuTsumitate + NDec(drSource("Shichoson1KishuMinouZei"))
            If NDec(drSource("Shichoson2KishuMinouZeiKampu")) > 0 Then MinoShichosonKishuTsumitate = MinoShichosonKishuTsumitate + NDec(drSource("Shichoson2KishuMinouZeiKampu"))
            If NDec(drSource("Shichoson2KishuMinouZei")) > 0 Then MinoShichosonKishuTsumitate = MinoShichosonKishuTsumitate + NDec(drSource("Shichoson2KishuMinouZei"))
            drTarget("MinoShichosonKishuTsumitate") = MinoShichosonKishuTsumitate
        End If
        ' An empty M_HtsB05x01Meisai table adds 0 here.
        For i = 0 To ds.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            RiekiTsumitateKishuTsumitate = RiekiTsumitateKishuTsumitate + NDec(ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("KishuTsumitate"))
        Next i
        ' Example: reserve 1,000, detail sum 500, carry-forward 2,000 and tax reserve 300 come to
        ' 3,800. Less unpaid-tax openings of 100, 50 and 20, the total is 3,630.
        drTarget("RiekiTsumitateKishuTsumitateTotal") = NDec(drTarget("RiekiReserveKishuTsumitate")) + RiekiTsumitateKishuTsumitate + NDec(drTarget("KurikoshiKishuTsumitate")) + _
                                                        NDec(drTarget("NozeiKishuTsumitate")) - NDec(drTarget("MinoHojinKishuTsumitate")) - NDec(drTarget("MinoDofukenKishuTsumitate")) - NDec(drTarget("MinoShichosonKishuTsumitate"))

        drSource = Nothing
        Return ds
    End Function
#End Region

#Region "Calc2"
    ''' <summary>
    ''' Delegates all of its work to AfterKaiseiCalc2. That method reads
    ''' RiekiTsumitateKishuTsumitateTotal, NozeiKishuTsumitate and the Mino openings, which Calc1
    ''' writes, so Calc1 has to run first.
    ''' </summary>
    Public Function Calc2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ds = AfterKaiseiCalc2(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' Works on the same row-0 rows as Calc1. It sets the tax-reserve movements and sums the detail
    ''' rows into decrease and increase totals. It then takes each closing balance as opening minus
    ''' decrease plus increase, does the same for the capital section, and publishes two capital
    ''' totals to M_HtsBasicInfo.
    ''' </summary>
    Private Function AfterKaiseiCalc2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim i As Integer, RiekiTsumitateKichuGensho As Decimal, RiekiTsumitateKichuZoka As Decimal
        Dim drTarget As DataRow, drSource As DataRow

        drSource = ds.Tables("M_HtsB05x02").Rows(0)
        drTarget = ds.Tables("M_HtsB05x01").Rows(0)

        '           利益積立金額
        '               減少
        drTarget("NozeiKichuGensho") = NDec(drSource("TorikuzushiTotal"))
        '               増加
        drTarget("NozeiKichuZoka") = NDec(drSource("KuriireTotal"))

        ' Called after the tax-reserve movements are written and before any total is taken, so
        ' values it leaves in the row are included in the totals below.
        AfterKaiseiJokenCalc(ds)

        For i = 0 To ds.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            RiekiTsumitateKichuGensho = RiekiTsumitateKichuGensho + NDec(ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("KichuGensho"))
        Next i
        ' Decrease total adds the reserve, detail, carry-forward and tax-reserve decreases, then
        ' subtracts the three unpaid-tax decreases.
        drTarget("RiekiTsumitateKichuGenshoTotal") = NDec(drTarget("RiekiReserveKichuGensho")) + RiekiTsumitateKichuGensho + NDec(drTarget("KurikoshiKichuGensho")) + _
                                                    NDec(drTarget("NozeiKichuGensho")) - NDec(drTarget("MinoHojinKichuGensho")) - NDec(drTarget("MinoDofukenKichuGensho")) - NDec(drTarget("MinoShichosonKichuGensho"))
        For i = 0 To ds.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            RiekiTsumitateKichuZoka = RiekiTsumitateKichuZoka + NDec(ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("KichuZoka"))
        Next i
        ' Each unpaid-tax increase is subtracted as Chukan plus Kakutei, and
        ' KurikoshiKichuZokaUchi is also subtracted, a term the decrease total lacks. Example:
        ' detail 400, carry-forward 1,000 and tax reserve 200 add to 1,600. Hojin 150+250, Dofuken
        ' 30+40, Shichoson 10+20 and Uchi 100 remove 600, which leaves 1,000.
        drTarget("RiekiTsumitateKichuZokaTotal") = NDec(drTarget("RiekiReserveKichuZoka")) + RiekiTsumitateKichuZoka + NDec(drTarget("KurikoshiKichuZoka")) + _
                                                    NDec(drTarget("NozeiKichuZoka")) - (NDec(drTarget("MinoHojinKichuZokaChukan")) + NDec(drTarget("MinoHojinKichuZokaKakutei"))) - (NDec(drTarget("MinoDofukenKichuZokaChukan")) + NDec(drTarget("MinoDofukenKichuZokaKakutei"))) - (NDec(drTarget("MinoShichosonKichuZokaChukan")) + NDec(drTarget("MinoShichosonKichuZokaKakutei"))) - NDec(drTarget("KurikoshiKichuZokaUchi"))
        '               差引
        drTarget("RiekiReserveSashihikiTsumitate") = NDec(drTarget("RiekiReserveKishuTsumitate")) - NDec(drTarget("RiekiReserveKichuGensho")) + NDec(drTarget("RiekiReserveKichuZoka"))
        ' Every detail row gets its own closing balance; for example, opening 800, decrease 300
        ' and increase 100 give 600.
        For i = 0 To ds.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("SashihikiTsumitate") = NDec(ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("KishuTsumitate")) - NDec(ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("KichuGensho")) + NDec(ds.Tables("M_HtsB05x01Meisai").Rows(i).Item("KichuZoka"))
        Next i
        drTarget("KurikoshiSashihikiTsumitate") = NDec(drTarget("KurikoshiKishuTsumitate")) - NDec(drTarget("KurikoshiKichuGensho")) + NDec(drTarget("KurikoshiKichuZoka"))
        drTarget("NozeiSashihikiTsumitate") = NDec(drTarget("NozeiKishuTsumitate")) - NDec(drTarget("NozeiKichuGensho")) + NDec(drTarget("NozeiKichuZoka"))
        ' When a Mino...SashihikiTsumitateKbn flag is set, the stored closing value is kept rather
        ' than recalculated. When the flag is clear, the closing value is opening minus decrease
        ' plus both increase parts.
        If NBool(drTarget("MinoHojinSashihikiTsumitateKbn")) = False Then
            drTarget("MinoHojinSashihikiTsumitate") = NDec(drTarget("MinoHojinKishuTsumitate")) - NDec(drTarget("MinoHojinKichuGensho")) + NDec(drTarget("MinoHojinKichuZokaChukan")) + NDec(drTarget("MinoHojinKichuZokaKakutei"))
        End If
        If NBool(drTarget("MinoDofukenSashihikiTsumitateKbn")) = False Then
            drTarget("MinoDofukenSashihikiTsumitate") = NDec(drTarget("MinoDofukenKishuTsumitate")) - NDec(drTarget("MinoDofukenKichuGensho")) + NDec(drTarget("MinoDofukenKichuZokaChukan")) + NDec(drTarget("MinoDofukenKichuZokaKakutei"))
        End If
        If NBool(drTarget("MinoShichosonSashihikiTsumitateKbn")) = False Then
            drTarget("MinoShichosonSashihikiTsumitate") = NDec(drTarget("MinoShichosonKishuTsumitate")) - NDec(drTarget("MinoShichosonKichuGensho")) + NDec(drTarget("MinoShichosonKichuZokaChukan")) + NDec(drTarget("MinoShichosonKichuZokaKakutei"))
        End If
        ' The grand closing total comes from the three column totals, not from the individual
        ' closing values, so a kept Mino closing value does not change it.
        drTarget("RiekiTsumitateSashihikiTsumitateTotal") = NDec(drTarget("RiekiTsumitateKishuTsumitateTotal")) - NDec(drTarget("RiekiTsumitateKichuGenshoTotal")) + NDec(drTarget("RiekiTsumitateKichuZokaTotal"))
        '           資本積立金額
        '               期首・その他の変動事由
        '                   公開:非公開区分
        '                       非公開の場合（共通）
        If NBool(drTarget("ShihonShusshiSashihikiTsumitateKbn")) = False Then
            '資本金　会社情報テーブルの金額を直接取得
            drTarget("ShihonShusshiSashihikiTsumitate") = NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin"))
        End If
        ' ShihonShusshiSashihikiTsumitate was just taken from Shihonkin in the first
        ' M_CmmKomonsakiInfo row, unless its Kbn flag is set, in which case the stored value
        ' stays. The other three capital rows use opening minus decrease plus increase.
        drTarget("ShihonReserveSashihikiTsumitate") = NDec(drTarget("ShihonReserveKishuTsumitate")) - NDec(drTarget("ShihonReserveKichuGensho")) + NDec(drTarget("ShihonReserveKichuZoka"))
        drTarget("ShihonSashihikiTsumitate1") = NDec(drTarget("ShihonKishuTsumitate1")) - NDec(drTarget("ShihonKichuGensho1")) + NDec(drTarget("ShihonKichuZoka1"))
        drTarget("ShihonSashihikiTsumitate2") = NDec(drTarget("ShihonKishuTsumitate2")) - NDec(drTarget("ShihonKichuGensho2")) + NDec(drTarget("ShihonKichuZoka2"))

        ' Column totals add the four capital rows. The Shusshi opening, decrease and increase are
        ' only read here, not computed, so they must already be in the row.
        drTarget("ShihonKishuTsumitateTotal") = NDec(drTarget("ShihonShusshiKishuTsumitate")) + NDec(drTarget("ShihonReserveKishuTsumitate")) + NDec(drTarget("ShihonKishuTsumitate1")) + NDec(drTarget("ShihonKishuTsumitate2"))
        drTarget("ShihonKichuGenshoTotal") = NDec(drTarget("ShihonShusshiKichuGensho")) + NDec(drTarget("ShihonReserveKichuGensho")) + NDec(drTarget("ShihonKichuGensho1")) + NDec(drTarget("ShihonKichuGensho2"))
        drTarget("ShihonKichuZokaTotal") = NDec(drTarget("ShihonShusshiKichuZoka")) + NDec(drTarget("ShihonReserveKichuZoka")) + NDec(drTarget("ShihonKichuZoka1")) + NDec(drTarget("ShihonKichuZoka2"))

        ' The capital closing total sums the four closing values, so when Shihonkin is used it
        ' need not equal opening total minus decrease total plus increase total.
        ' KimatsuShihonTotal then adds RuisekiMushoZoshiGaku to it and subtracts
        ' RuisekiMushoGenshiGaku.
        drTarget("ShihonSashihikiTsumitate") = NDec(drTarget("ShihonShusshiSashihikiTsumitate")) + NDec(drTarget("ShihonReserveSashihikiTsumitate")) + NDec(drTarget("ShihonSashihikiTsumitate1")) + NDec(drTarget("ShihonSashihikiTsumitate2"))

        '-----別表一用

        ds.Tables("M_HtsBasicInfo").Rows(0).Item("KimatsuShihonTotal") = NDec(drTarget("ShihonSashihikiTsumitate")) + NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("RuisekiMushoZoshiGaku")) - NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("RuisekiMushoGenshiGaku"))
        ' KimatsuShihonGassan uses only the Shusshi and Reserve closing values, leaving out
        ' capital rows 1 and 2.
        ds.Tables("M_HtsBasicInfo").Rows(0).Item("KimatsuShihonGassan") = NDec(drTarget("ShihonShusshiSashihikiTsumitate")) + NDec(drTarget("ShihonReserveSashihikiTsumitate"))

        drSource = Nothing
        Return ds

    End Function

#End Region

End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x02MeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnInputMethodKbn = New Global.System.Data.DataColumn("InputMethodKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMethodKbn)
            Me.columnTokiSanshutsuGakuRoundKbn = New Global.System.Data.DataColumn("TokiSanshutsuGakuRoundKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSanshutsuGakuRoundKbn)
            Me.columnShisanShurui = New Global.System.Data.DataColumn("ShisanShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanShurui)
            Me.columnShisanKouzou = New Global.System.Data.DataColumn("ShisanKouzou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanKouzou)
            Me.columnShisanSaimoku = New Global.System.Data.DataColumn("ShisanSaimoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanSaimoku)
            Me.columnShutokuDate = New Global.System.Data.DataColumn("ShutokuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuDate)
            Me.columnJyogyoDate = New Global.System.Data.DataColumn("JyogyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyogyoDate)
            Me.columnTokiShokyakuTsuki = New Global.System.Data.DataColumn("TokiShokyakuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuTsuki)
            Me.columnTokiShokyakuTsukiKbn = New Global.System.Data.DataColumn("TokiShokyakuTsukiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuTsukiKbn)
            Me.columnTaiyoNensu = New Global.System.Data.DataColumn("TaiyoNensu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaiyoNensu)
            Me.columnShutokuGakuSoto = New Global.System.Data.DataColumn("ShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGakuSoto)
            Me.columnShutokuGaku = New Global.System.Data.DataColumn("ShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGaku)
            Me.columnAsshukuTsumitateGaku = New Global.System.Data.DataColumn("AsshukuTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsshukuTsumitateGaku)
            Me.columnSashihikiShutokuGaku = New Global.System.Data.DataColumn("SashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGaku)
            Me.columnSashihikiShutokuGakuUchi = New Global.System.Data.DataColumn("SashihikiShutokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGakuUchi)
            Me.columnKisoKimatsuKiso = New Global.System.Data.DataColumn("KisoKimatsuKiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoKimatsuKiso)
            Me.columnKisoKimatsuTsumitate = New Global.System.Data.DataColumn("KisoKimatsuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoKimatsuTsumitate)
            Me.columnKisoTsumitateTorikuzushi = New Global.System.Data.DataColumn("KisoTsumitateTorikuzushi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoTsumitateTorikuzushi)
            Me.columnKisoSashihikiKisoSoto = New Global.System.Data.DataColumn("KisoSashihikiKisoSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoSashihikiKisoSoto)
            Me.columnKisoSashihikiKiso = New Global.System.Data.DataColumn("KisoSashihikiKiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoSashihikiKiso)
            Me.columnKisoSonkinKeijo = New Global.System.Data.DataColumn("KisoSonkinKeijo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoSonkinKeijo)
            Me.columnKisoZenkiKurikoshiSoto = New Global.System.Data.DataColumn("KisoZenkiKurikoshiSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshiSoto)
            Me.columnKisoZenkiKurikoshi = New Global.System.Data.DataColumn("KisoZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshi)
            Me.columnKisoTotal = New Global.System.Data.DataColumn("KisoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoTotal)
            Me.columnKisoTotalKbn = New Global.System.Data.DataColumn("KisoTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoTotalKbn)
            Me.columnKisoZenkiKurikoshiSpecialUchi = New Global.System.Data.DataColumn("KisoZenkiKurikoshiSpecialUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshiSpecialUchi)
            Me.columnKisoZenkiKurikoshiSpecial = New Global.System.Data.DataColumn("KisoZenkiKurikoshiSpecial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshiSpecial)
            Me.columnKisoZenkiChoseiKurikoshiSpecial = New Global.System.Data.DataColumn("KisoZenkiChoseiKurikoshiSpecial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiChoseiKurikoshiSpecial)
            Me.columnKisoShokyakuGakuKiso = New Global.System.Data.DataColumn("KisoShokyakuGakuKiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoShokyakuGakuKiso)
            Me.columnKisoShokyakuGakuKisoKbn = New Global.System.Data.DataColumn("KisoShokyakuGakuKisoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoShokyakuGakuKisoKbn)
            Me.columnKyuSashihikiShutoku = New Global.System.Data.DataColumn("KyuSashihikiShutoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSashihikiShutoku)
            Me.columnKyuSashihikiShutokuKbn = New Global.System.Data.DataColumn("KyuSashihikiShutokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSashihikiShutokuKbn)
            Me.columnKyuShokyakuRitsu = New Global.System.Data.DataColumn("KyuShokyakuRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuShokyakuRitsu)
            Me.columnKyuSanshutsuGaku1 = New Global.System.Data.DataColumn("KyuSanshutsuGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku1)
            Me.columnKyuSanshutsuGaku1Kbn = New Global.System.Data.DataColumn("KyuSanshutsuGaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku1Kbn)
            Me.columnKyuZokaRitsu = New Global.System.Data.DataColumn("KyuZokaRitsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuZokaRitsu)
            Me.columnKyuZokaGaku = New Global.System.Data.DataColumn("KyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuZokaGaku)
            Me.columnKyuZokaGakuKbn = New Global.System.Data.DataColumn("KyuZokaGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuZokaGakuKbn)
            Me.columnKyuNormalShokyakuLimit = New Global.System.Data.DataColumn("KyuNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalShokyakuLimit)
            Me.columnKyuNormalShokyakuLimitKbn = New Global.System.Data.DataColumn("KyuNormalShokyakuLimitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalShokyakuLimitKbn)
            Me.columnKyuSanshutsuGaku2 = New Global.System.Data.DataColumn("KyuSanshutsuGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku2)
            Me.columnKyuSanshutsuGaku2Kbn = New Global.System.Data.DataColumn("KyuSanshutsuGaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku2Kbn)
            Me.columnShokyakuRitsuKakko = New Global.System.Data.DataColumn("ShokyakuRitsuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuRitsuKakko)
            Me.columnShokyakuRitsu = New Global.System.Data.DataColumn("ShokyakuRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuRitsu)
            Me.columnChoseimaeShokyakuGakuKakko = New Global.System.Data.DataColumn("ChoseimaeShokyakuGakuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeShokyakuGakuKakko)
            Me.columnChoseimaeShokyakuGakuKakkoKbn = New Global.System.Data.DataColumn("ChoseimaeShokyakuGakuKakkoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeShokyakuGakuKakkoKbn)
            Me.columnChoseimaeShokyakuGaku = New Global.System.Data.DataColumn("ChoseimaeShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeShokyakuGaku)
            Me.columnChoseimaeShokyakuGakuKbn = New Global.System.Data.DataColumn("ChoseimaeShokyakuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeShokyakuGakuKbn)
            Me.columnHoshoRitsu = New Global.System.Data.DataColumn("HoshoRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoshoRitsu)
            Me.columnShokyakuHoshoRitsu = New Global.System.Data.DataColumn("ShokyakuHoshoRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuHoshoRitsu)
            Me.columnShokyakuHoshoRitsuKbn = New Global.System.Data.DataColumn("ShokyakuHoshoRitsuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuHoshoRitsuKbn)
            Me.columnKaiteiShutokuGaku = New Global.System.Data.DataColumn("KaiteiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiteiShutokuGaku)
            Me.columnKaiteiShokyakuRitsu = New Global.System.Data.DataColumn("KaiteiShokyakuRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiteiShokyakuRitsu)
            Me.columnKaiteiShokyakuGaku = New Global.System.Data.DataColumn("KaiteiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiteiShokyakuGaku)
            Me.columnKaiteiShokyakuGakuKbn = New Global.System.Data.DataColumn("KaiteiShokyakuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiteiShokyakuGakuKbn)
            Me.columnZokaRitsu = New Global.System.Data.DataColumn("ZokaRitsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZokaRitsu)
            Me.columnZokaGaku = New Global.System.Data.DataColumn("ZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZokaGaku)
            Me.columnZokaGakuKbn = New Global.System.Data.DataColumn("ZokaGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZokaGakuKbn)
            Me.columnNormalShokyakuLimit = New Global.System.Data.DataColumn("NormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalShokyakuLimit)
            Me.columnNormalShokyakuLimitKbn = New Global.System.Data.DataColumn("NormalShokyakuLimitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalShokyakuLimitKbn)
            Me.columnTokiNormalShokyakuLimit = New Global.System.Data.DataColumn("TokiNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimit)
            Me.columnTokiNormalShokyakuLimitKbn = New Global.System.Data.DataColumn("TokiNormalShokyakuLimitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimitKbn)
            Me.columnKubunNumber = New Global.System.Data.DataColumn("KubunNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumber)
            Me.columnKubunNumberSub = New Global.System.Data.DataColumn("KubunNumberSub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumberSub)
            Me.columnTekiyoMeisaiID = New Global.System.Data.DataColumn("TekiyoMeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMeisaiID)
            Me.columnTekiyoJo = New Global.System.Data.DataColumn("TekiyoJo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJo)
            Me.columnTekiyoJo2 = New Global.System.Data.DataColumn("TekiyoJo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJo2)
            Me.columnTekiyoKo = New Global.System.Data.DataColumn("TekiyoKo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKo)
            Me.columnTekiyoKbn = New Global.System.Data.DataColumn("TekiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKbn)
            Me.columnTekiyoJoKoShokyakuRitsu = New Global.System.Data.DataColumn("TekiyoJoKoShokyakuRitsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJoKoShokyakuRitsu)
            Me.columnSpecialShokyakuLimitSoto = New Global.System.Data.DataColumn("SpecialShokyakuLimitSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimitSoto)
            Me.columnSpecialShokyakuLimit = New Global.System.Data.DataColumn("SpecialShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimit)
            Me.columnZenkiFusokuGakuUchi = New Global.System.Data.DataColumn("ZenkiFusokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiFusokuGakuUchi)
            Me.columnZenkiFusokuGaku = New Global.System.Data.DataColumn("ZenkiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiFusokuGaku)
            Me.columnZenkiChoseiFusokuGaku = New Global.System.Data.DataColumn("ZenkiChoseiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiChoseiFusokuGaku)
            Me.columnTokiAllShokyakuLimitTotal = New Global.System.Data.DataColumn("TokiAllShokyakuLimitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAllShokyakuLimitTotal)
            Me.columnTokiAllShokyakuLimitTotalKbn = New Global.System.Data.DataColumn("TokiAllShokyakuLimitTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAllShokyakuLimitTotalKbn)
            Me.columnTokiShokyakuGaku = New Global.System.Data.DataColumn("TokiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGaku)
            Me.columnTokiShokyakuGakuKbn = New Global.System.Data.DataColumn("TokiShokyakuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGakuKbn)
            Me.columnSashihikiShokyakuGakuFusoku = New Global.System.Data.DataColumn("SashihikiShokyakuGakuFusoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuFusoku)
            Me.columnSashihikiShokyakuGakuChoka = New Global.System.Data.DataColumn("SashihikiShokyakuGakuChoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuChoka)
            Me.columnChokaZenkiKurikoshiGakuSoto = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGakuSoto)
            Me.columnChokaZenkiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGaku)
            Me.columnChokaTokiNinyoFusokuGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoFusokuGaku)
            Me.columnChokaTokiNinyoTsumitateGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoTsumitateGaku)
            Me.columnChokaYokukiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaYokukiKurikoshiGaku)
            Me.columnFusokuYokukiKurikoshiFusokuGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiFusokuGaku)
            Me.columnFusokuTokiRoundGaku = New Global.System.Data.DataColumn("FusokuTokiRoundGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuTokiRoundGaku)
            Me.columnFusokuYokukiKurikoshiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiGaku)
            Me.columnFusokuYokukiKurikoshiZenkiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiZenkiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiZenkiGaku)
            Me.columnFusokuYokukiKurikoshiTokiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiTokiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiTokiGaku)
            Me.columnFusokuYokukiKurikoshiTokiGakuKbn = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiTokiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiTokiGakuKbn)
            Me.columnMergerSpecialShokyakuFusokuGaku = New Global.System.Data.DataColumn("MergerSpecialShokyakuFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergerSpecialShokyakuFusokuGaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB16x02MeisaiRow() As M_HtsB16x02MeisaiRow
            Return CType(Me.NewRow,M_HtsB16x02MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x02MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x02MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x02MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02MeisaiRowChanged(Me, New M_HtsB16x02MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x02MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x02MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02MeisaiRowChanging(Me, New M_HtsB16x02MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x02MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x02MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02MeisaiRowDeleted(Me, New M_HtsB16x02MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x02MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x02MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02MeisaiRowDeleting(Me, New M_HtsB16x02MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x02MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB16x02MeisaiRow(ByVal row As M_HtsB16x02MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace

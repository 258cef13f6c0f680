Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x01MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x01MeisaiRow)
        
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
            Me.columnShisanShubetsu = New Global.System.Data.DataColumn("ShisanShubetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanShubetsu)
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
            Me.columnSashihikiShutokuGakuKbn = New Global.System.Data.DataColumn("SashihikiShutokuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGakuKbn)
            Me.columnSashihikiShutokuGakuUchi = New Global.System.Data.DataColumn("SashihikiShutokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGakuUchi)
            Me.columnChoboKimatsuChobo = New Global.System.Data.DataColumn("ChoboKimatsuChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboKimatsuChobo)
            Me.columnChoboKimatsuTsumitate = New Global.System.Data.DataColumn("ChoboKimatsuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboKimatsuTsumitate)
            Me.columnChoboTsumitateTorikuzushi = New Global.System.Data.DataColumn("ChoboTsumitateTorikuzushi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboTsumitateTorikuzushi)
            Me.columnChoboSashihikiChoboSoto = New Global.System.Data.DataColumn("ChoboSashihikiChoboSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSashihikiChoboSoto)
            Me.columnChoboSashihikiChobo = New Global.System.Data.DataColumn("ChoboSashihikiChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSashihikiChobo)
            Me.columnChoboSonkinKeijo = New Global.System.Data.DataColumn("ChoboSonkinKeijo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSonkinKeijo)
            Me.columnChoboZenkiKurikoshiSoto = New Global.System.Data.DataColumn("ChoboZenkiKurikoshiSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboZenkiKurikoshiSoto)
            Me.columnChoboZenkiKurikoshi = New Global.System.Data.DataColumn("ChoboZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboZenkiKurikoshi)
            Me.columnChoboTotal = New Global.System.Data.DataColumn("ChoboTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboTotal)
            Me.columnChoboTotalKbn = New Global.System.Data.DataColumn("ChoboTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboTotalKbn)
            Me.columnZanzonGaku = New Global.System.Data.DataColumn("ZanzonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZanzonGaku)
            Me.columnKyuSashihikiShutoku = New Global.System.Data.DataColumn("KyuSashihikiShutoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSashihikiShutoku)
            Me.columnKyuSashihikiShutokuKbn = New Global.System.Data.DataColumn("KyuSashihikiShutokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSashihikiShutokuKbn)
            Me.columnKyuShokyakukisogaku = New Global.System.Data.DataColumn("KyuShokyakukisogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuShokyakukisogaku)
            Me.columnKyuShokyakukisogakuKbn = New Global.System.Data.DataColumn("KyuShokyakukisogakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuShokyakukisogakuKbn)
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
            Me.columnShokyakukisogaku = New Global.System.Data.DataColumn("Shokyakukisogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakukisogaku)
            Me.columnShokyakukisogakuKbn = New Global.System.Data.DataColumn("ShokyakukisogakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakukisogakuKbn)
            Me.columnShokyakuRitsuKakko = New Global.System.Data.DataColumn("ShokyakuRitsuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuRitsuKakko)
            Me.columnShokyakuRitsu = New Global.System.Data.DataColumn("ShokyakuRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuRitsu)
            Me.columnSanshutsuGakuKakko = New Global.System.Data.DataColumn("SanshutsuGakuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuGakuKakko)
            Me.columnSanshutsuGaku = New Global.System.Data.DataColumn("SanshutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuGaku)
            Me.columnSanshutsuGakuKbn = New Global.System.Data.DataColumn("SanshutsuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuGakuKbn)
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
        Public Function NewM_HtsB16x01MeisaiRow() As M_HtsB16x01MeisaiRow
            Return CType(Me.NewRow,M_HtsB16x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x01MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x01MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01MeisaiRowChanged(Me, New M_HtsB16x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x01MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01MeisaiRowChanging(Me, New M_HtsB16x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x01MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01MeisaiRowDeleted(Me, New M_HtsB16x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x01MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01MeisaiRowDeleting(Me, New M_HtsB16x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB16x01MeisaiRow(ByVal row As M_HtsB16x01MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x01MeisaiData = New HtsB16x01MeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB16x01MeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB16x01MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB16x01Meisai As M_HtsB16x01MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x01Meisai = CType(Me.Table,M_HtsB16x01MeisaiDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x01MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x01MeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnInputMethodKbn As Global.System.Data.DataColumn
        
        Private columnTokiSanshutsuGakuRoundKbn As Global.System.Data.DataColumn
        
        Private columnShisanShubetsu As Global.System.Data.DataColumn
        
        Private columnShisanShurui As Global.System.Data.DataColumn
        
        Private columnShisanKouzou As Global.System.Data.DataColumn
        
        Private columnShisanSaimoku As Global.System.Data.DataColumn
        
        Private columnShutokuDate As Global.System.Data.DataColumn
        
        Private columnJyogyoDate As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuTsuki As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuTsukiKbn As Global.System.Data.DataColumn
        
        Private columnTaiyoNensu As Global.System.Data.DataColumn
        
        Private columnShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnShutokuGaku As Global.System.Data.DataColumn
        
        Private columnAsshukuTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShutokuGakuKbn As Global.System.Data.DataColumn
        
        Private columnSashihikiShutokuGakuUchi As Global.System.Data.DataColumn
        
        Private columnChoboKimatsuChobo As Global.System.Data.DataColumn
        
        Private columnChoboKimatsuTsumitate As Global.System.Data.DataColumn
        
        Private columnChoboTsumitateTorikuzushi As Global.System.Data.DataColumn
        
        Private columnChoboSashihikiChoboSoto As Global.System.Data.DataColumn
        
        Private columnChoboSashihikiChobo As Global.System.Data.DataColumn
        
        Private columnChoboSonkinKeijo As Global.System.Data.DataColumn
        
        Private columnChoboZenkiKurikoshiSoto As Global.System.Data.DataColumn
        
        Private columnChoboZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnChoboTotal As Global.System.Data.DataColumn
        
        Private columnChoboTotalKbn As Global.System.Data.DataColumn
        
        Private columnZanzonGaku As Global.System.Data.DataColumn
        
        Private columnKyuSashihikiShutoku As Global.System.Data.DataColumn
        
        Private columnKyuSashihikiShutokuKbn As Global.System.Data.DataColumn
        
        Private columnKyuShokyakukisogaku As Global.System.Data.DataColumn
        
        Private columnKyuShokyakukisogakuKbn As Global.System.Data.DataColumn
        
        Private columnKyuShokyakuRitsu As Global.System.Data.DataColumn
        
        Private columnKyuSanshutsuGaku1 As Global.System.Data.DataColumn
        
        Private columnKyuSanshutsuGaku1Kbn As Global.System.Data.DataColumn
        
        Private columnKyuZokaRitsu As Global.System.Data.DataColumn
        
        Private columnKyuZokaGaku As Global.System.Data.DataColumn
        
        Private columnKyuZokaGakuKbn As Global.System.Data.DataColumn
        
        Private columnKyuNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnKyuNormalShokyakuLimitKbn As Global.System.Data.DataColumn
        
        Private columnKyuSanshutsuGaku2 As Global.System.Data.DataColumn
        
        Private columnKyuSanshutsuGaku2Kbn As Global.System.Data.DataColumn
        
        Private columnShokyakukisogaku As Global.System.Data.DataColumn
        
        Private columnShokyakukisogakuKbn As Global.System.Data.DataColumn
        
        Private columnShokyakuRitsuKakko As Global.System.Data.DataColumn
        
        Private columnShokyakuRitsu As Global.System.Data.DataColumn
        
        Private columnSanshutsuGakuKakko As Global.System.Data.DataColumn
        
        Private columnSanshutsuGaku As Global.System.Data.DataColumn
        
        Private columnSanshutsuGakuKbn As Global.System.Data.DataColumn
        
        Private columnZokaRitsu As Global.System.Data.DataColumn
        
        Private columnZokaGaku As Global.System.Data.DataColumn
        
        Private columnZokaGakuKbn As Global.System.Data.DataColumn
        
        Private columnNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnNormalShokyakuLimitKbn As Global.System.Data.DataColumn
        
        Private columnTokiNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnTokiNormalShokyakuLimitKbn As Global.System.Data.DataColumn
        
        Private columnKubunNumber As Global.System.Data.DataColumn
        
        Private columnKubunNumberSub As Global.System.Data.DataColumn
        
        Private columnTekiyoMeisaiID As Global.System.Data.DataColumn
        
        Private columnTekiyoJo As Global.System.Data.DataColumn
        
        Private columnTekiyoJo2 As Global.System.Data.DataColumn
        
        Private columnTekiyoKo As Global.System.Data.DataColumn
        
        Private columnTekiyoKbn As Global.System.Data.DataColumn
        
        Private columnTekiyoJoKoShokyakuRitsu As Global.System.Data.DataColumn
        
        Private columnSpecialShokyakuLimitSoto As Global.System.Data.DataColumn
        
        Private columnSpecialShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnZenkiFusokuGakuUchi As Global.System.Data.DataColumn
        
        Private columnZenkiFusokuGaku As Global.System.Data.DataColumn
        
        Private columnZenkiChoseiFusokuGaku As Global.System.Data.DataColumn
        
        Private columnTokiAllShokyakuLimitTotal As Global.System.Data.DataColumn
        
        Private columnTokiAllShokyakuLimitTotalKbn As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuGakuKbn As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuFusoku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuChoka As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGakuSoto As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoFusokuGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnChokaYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiFusokuGaku As Global.System.Data.DataColumn
        
        Private columnFusokuTokiRoundGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiZenkiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiTokiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiTokiGakuKbn As Global.System.Data.DataColumn
        
        Private columnMergerSpecialShokyakuFusokuGaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB16x01MeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal InputMethodKbn As Boolean, ByVal TokiSanshutsuGakuRoundKbn As String, ByVal ShisanShubetsu As String, ByVal ShisanShurui As String, ByVal ShisanKouzou As String, ByVal ShisanSaimoku As String, ByVal ShutokuDate As Date, ByVal JyogyoDate As Date, ByVal TokiShokyakuTsuki As Integer, ByVal TokiShokyakuTsukiKbn As Boolean, ByVal TaiyoNensu As Integer, ByVal ShutokuGakuSoto As Decimal, ByVal ShutokuGaku As Decimal, ByVal AsshukuTsumitateGaku As Decimal, ByVal SashihikiShutokuGaku As Decimal, ByVal SashihikiShutokuGakuKbn As Boolean, ByVal SashihikiShutokuGakuUchi As Decimal, ByVal ChoboKimatsuChobo As Decimal, ByVal ChoboKimatsuTsumitate As Decimal, ByVal ChoboTsumitateTorikuzushi As Decimal, ByVal ChoboSashihikiChoboSoto As Decimal, ByVal ChoboSashihikiChobo As Decimal, ByVal ChoboSonkinKeijo As Decimal, ByVal ChoboZenkiKurikoshiSoto As Decimal, ByVal ChoboZenkiKurikoshi As Decimal, ByVal ChoboTotal As Decimal, ByVal ChoboTotalKbn As Boolean, ByVal ZanzonGaku As Decimal, ByVal KyuSashihikiShutoku As Decimal, ByVal KyuSashihikiShutokuKbn As Boolean, ByVal KyuShokyakukisogaku As Decimal, ByVal KyuShokyakukisogakuKbn As Boolean, ByVal KyuShokyakuRitsu As Decimal, ByVal KyuSanshutsuGaku1 As Decimal, ByVal KyuSanshutsuGaku1Kbn As Boolean, ByVal KyuZokaRitsu As Integer, ByVal KyuZokaGaku As Decimal, ByVal KyuZokaGakuKbn As Boolean, ByVal KyuNormalShokyakuLimit As Decimal, ByVal KyuNormalShokyakuLimitKbn As Boolean, ByVal KyuSanshutsuGaku2 As Decimal, ByVal KyuSanshutsuGaku2Kbn As Boolean, ByVal Shokyakukisogaku As Decimal, ByVal ShokyakukisogakuKbn As Boolean, ByVal ShokyakuRitsuKakko As Decimal, ByVal ShokyakuRitsu As Decimal, ByVal SanshutsuGakuKakko As Decimal, ByVal SanshutsuGaku As Decimal, ByVal SanshutsuGakuKbn As Boolean, ByVal ZokaRitsu As Integer, ByVal ZokaGaku As Decimal, ByVal ZokaGakuKbn As Boolean, ByVal NormalShokyakuLimit As Decimal, ByVal NormalShokyakuLimitKbn As Boolean, ByVal TokiNormalShokyakuLimit As Decimal, ByVal TokiNormalShokyakuLimitKbn As Boolean, ByVal KubunNumber As String, ByVal KubunNumberSub As Integer, ByVal TekiyoMeisaiID As Integer, ByVal TekiyoJo As String, ByVal TekiyoJo2 As String, ByVal TekiyoKo As String, ByVal TekiyoKbn As Boolean, ByVal TekiyoJoKoShokyakuRitsu As Integer, ByVal SpecialShokyakuLimitSoto As Decimal, ByVal SpecialShokyakuLimit As Decimal, ByVal ZenkiFusokuGakuUchi As Decimal, ByVal ZenkiFusokuGaku As Decimal, ByVal ZenkiChoseiFusokuGaku As Decimal, ByVal TokiAllShokyakuLimitTotal As Decimal, ByVal TokiAllShokyakuLimitTotalKbn As Boolean, ByVal TokiShokyakuGaku As Decimal, ByVal TokiShokyakuGakuKbn As Boolean, ByVal SashihikiShokyakuGakuFusoku As Decimal, ByVal SashihikiShokyakuGakuChoka As Decimal, ByVal ChokaZenkiKurikoshiGakuSoto As Decimal, ByVal ChokaZenkiKurikoshiGaku As Decimal, ByVal ChokaTokiNinyoFusokuGaku As Decimal, ByVal ChokaTokiNinyoTsumitateGaku As Decimal, ByVal ChokaYokukiKurikoshiGaku As Decimal, ByVal FusokuYokukiKurikoshiFusokuGaku As Decimal, ByVal FusokuTokiRoundGaku As Decimal, ByVal FusokuYokukiKurikoshiGaku As Decimal, ByVal FusokuYokukiKurikoshiZenkiGaku As Decimal, ByVal FusokuYokukiKurikoshiTokiGaku As Decimal, ByVal FusokuYokukiKurikoshiTokiGakuKbn As Boolean, ByVal MergerSpecialShokyakuFusokuGaku As Decimal, ByVal Tekiyo As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB16x01MeisaiRow
            Dim rowM_HtsB16x01MeisaiRow As M_HtsB16x01MeisaiRow = CType(Me.NewRow,M_HtsB16x01MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, InputMethodKbn, TokiSanshutsuGakuRoundKbn, ShisanShubetsu, ShisanShurui, ShisanKouzou, ShisanSaimoku, ShutokuDate, JyogyoDate, TokiShokyakuTsuki, TokiShokyakuTsukiKbn, TaiyoNensu, ShutokuGakuSoto, ShutokuGaku, AsshukuTsumitateGaku, SashihikiShutokuGaku, SashihikiShutokuGakuKbn, SashihikiShutokuGakuUchi, ChoboKimatsuChobo, ChoboKimatsuTsumitate, ChoboTsumitateTorikuzushi, ChoboSashihikiChoboSoto, ChoboSashihikiChobo, ChoboSonkinKeijo, ChoboZenkiKurikoshiSoto, ChoboZenkiKurikoshi, ChoboTotal, ChoboTotalKbn, ZanzonGaku, KyuSashihikiShutoku, KyuSashihikiShutokuKbn, KyuShokyakukisogaku, KyuShokyakukisogakuKbn, KyuShokyakuRitsu, KyuSanshutsuGaku1, KyuSanshutsuGaku1Kbn, KyuZokaRitsu, KyuZokaGaku, KyuZokaGakuKbn, KyuNormalShokyakuLimit, KyuNormalShokyakuLimitKbn, KyuSanshutsuGaku2, KyuSanshutsuGaku2Kbn, Shokyakukisogaku, ShokyakukisogakuKbn, ShokyakuRitsuKakko, ShokyakuRitsu, SanshutsuGakuKakko, SanshutsuGaku, SanshutsuGakuKbn, ZokaRitsu, ZokaGaku, ZokaGakuKbn, NormalShokyakuLimit, NormalShokyakuLimitKbn, TokiNormalShokyakuLimit, TokiNormalShokyakuLimitKbn, KubunNumber, KubunNumberSub, TekiyoMeisaiID, TekiyoJo, TekiyoJo2, TekiyoKo, TekiyoKbn, TekiyoJoKoShokyakuRitsu, SpecialShokyakuLimitSoto, SpecialShokyakuLimit, ZenkiFusokuGakuUchi, ZenkiFusokuGaku, ZenkiChoseiFusokuGaku, TokiAllShokyakuLimitTotal, TokiAllShokyakuLimitTotalKbn, TokiShokyakuGaku, TokiShokyakuGakuKbn, SashihikiShokyakuGakuFusoku, SashihikiShokyakuGakuChoka, ChokaZenkiKurikoshiGakuSoto, ChokaZenkiKurikoshiGaku, ChokaTokiNinyoFusokuGaku, ChokaTokiNinyoTsumitateGaku, ChokaYokukiKurikoshiGaku, FusokuYokukiKurikoshiFusokuGaku, FusokuTokiRoundGaku, FusokuYokukiKurikoshiGaku, FusokuYokukiKurikoshiZenkiGaku, FusokuYokukiKurikoshiTokiGaku, FusokuYokukiKurikoshiTokiGakuKbn, MergerSpecialShokyakuFusokuGaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x01MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x01MeisaiRow)
            Return rowM_HtsB16x01MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB16x01MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB16x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x01MeisaiDataTable = CType(MyBase.Clone,M_HtsB16x01MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x01MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnInputMethodKbn = MyBase.Columns("InputMethodKbn")
            Me.columnTokiSanshutsuGakuRoundKbn = MyBase.Columns("TokiSanshutsuGakuRoundKbn")
            Me.columnShisanShubetsu = MyBase.Columns("ShisanShubetsu")
            Me.columnShisanShurui = MyBase.Columns("ShisanShurui")
            Me.columnShisanKouzou = MyBase.Columns("ShisanKouzou")
            Me.columnShisanSaimoku = MyBase.Columns("ShisanSaimoku")
            Me.columnShutokuDate = MyBase.Columns("ShutokuDate")
            Me.columnJyogyoDate = MyBase.Columns("JyogyoDate")
            Me.columnTokiShokyakuTsuki = MyBase.Columns("TokiShokyakuTsuki")
            Me.columnTokiShokyakuTsukiKbn = MyBase.Columns("TokiShokyakuTsukiKbn")
            Me.columnTaiyoNensu = MyBase.Columns("TaiyoNensu")
            Me.columnShutokuGakuSoto = MyBase.Columns("ShutokuGakuSoto")
            Me.columnShutokuGaku = MyBase.Columns("ShutokuGaku")
            Me.columnAsshukuTsumitateGaku = MyBase.Columns("AsshukuTsumitateGaku")
            Me.columnSashihikiShutokuGaku = MyBase.Columns("SashihikiShutokuGaku")
            Me.columnSashihikiShutokuGakuKbn = MyBase.Columns("SashihikiShutokuGakuKbn")
            Me.columnSashihikiShutokuGakuUchi = MyBase.Columns("SashihikiShutokuGakuUchi")
            Me.columnChoboKimatsuChobo = MyBase.Columns("ChoboKimatsuChobo")
            Me.columnChoboKimatsuTsumitate = MyBase.Columns("ChoboKimatsuTsumitate")
            Me.columnChoboTsumitateTorikuzushi = MyBase.Columns("ChoboTsumitateTorikuzushi")
            Me.columnChoboSashihikiChoboSoto = MyBase.Columns("ChoboSashihikiChoboSoto")
            Me.columnChoboSashihikiChobo = MyBase.Columns("ChoboSashihikiChobo")
            Me.columnChoboSonkinKeijo = MyBase.Columns("ChoboSonkinKeijo")
            Me.columnChoboZenkiKurikoshiSoto = MyBase.Columns("ChoboZenkiKurikoshiSoto")
            Me.columnChoboZenkiKurikoshi = MyBase.Columns("ChoboZenkiKurikoshi")
            Me.columnChoboTotal = MyBase.Columns("ChoboTotal")
            Me.columnChoboTotalKbn = MyBase.Columns("ChoboTotalKbn")
            Me.columnZanzonGaku = MyBase.Columns("ZanzonGaku")
            Me.columnKyuSashihikiShutoku = MyBase.Columns("KyuSashihikiShutoku")
            Me.columnKyuSashihikiShutokuKbn = MyBase.Columns("KyuSashihikiShutokuKbn")
            Me.columnKyuShokyakukisogaku = MyBase.Columns("KyuShokyakukisogaku")
            Me.columnKyuShokyakukisogakuKbn = MyBase.Columns("KyuShokyakukisogakuKbn")
            Me.columnKyuShokyakuRitsu = MyBase.Columns("KyuShokyakuRitsu")
            Me.columnKyuSanshutsuGaku1 = MyBase.Columns("KyuSanshutsuGaku1")
            Me.columnKyuSanshutsuGaku1Kbn = MyBase.Columns("KyuSanshutsuGaku1Kbn")
            Me.columnKyuZokaRitsu = MyBase.Columns("KyuZokaRitsu")
            Me.columnKyuZokaGaku = MyBase.Columns("KyuZokaGaku")
            Me.columnKyuZokaGakuKbn = MyBase.Columns("KyuZokaGakuKbn")
            Me.columnKyuNormalShokyakuLimit = MyBase.Columns("KyuNormalShokyakuLimit")
            Me.columnKyuNormalShokyakuLimitKbn = MyBase.Columns("KyuNormalShokyakuLimitKbn")
            Me.columnKyuSanshutsuGaku2 = MyBase.Columns("KyuSanshutsuGaku2")
            Me.columnKyuSanshutsuGaku2Kbn = MyBase.Columns("KyuSanshutsuGaku2Kbn")
            Me.columnShokyakukisogaku = MyBase.Columns("Shokyakukisogaku")
            Me.columnShokyakukisogakuKbn = MyBase.Columns("ShokyakukisogakuKbn")
            Me.columnShokyakuRitsuKakko = MyBase.Columns("ShokyakuRitsuKakko")
            Me.columnShokyakuRitsu = MyBase.Columns("ShokyakuRitsu")
            Me.columnSanshutsuGakuKakko = MyBase.Columns("SanshutsuGakuKakko")
            Me.columnSanshutsuGaku = MyBase.Columns("SanshutsuGaku")
            Me.columnSanshutsuGakuKbn = MyBase.Columns("SanshutsuGakuKbn")
            Me.columnZokaRitsu = MyBase.Columns("ZokaRitsu")
            Me.columnZokaGaku = MyBase.Columns("ZokaGaku")
            Me.columnZokaGakuKbn = MyBase.Columns("ZokaGakuKbn")
            Me.columnNormalShokyakuLimit = MyBase.Columns("NormalShokyakuLimit")
            Me.columnNormalShokyakuLimitKbn = MyBase.Columns("NormalShokyakuLimitKbn")
            Me.columnTokiNormalShokyakuLimit = MyBase.Columns("TokiNormalShokyakuLimit")
            Me.columnTokiNormalShokyakuLimitKbn = MyBase.Columns("TokiNormalShokyakuLimitKbn")
            Me.columnKubunNumber = MyBase.Columns("KubunNumber")
            Me.columnKubunNumberSub = MyBase.Columns("KubunNumberSub")
            Me.columnTekiyoMeisaiID = MyBase.Columns("TekiyoMeisaiID")
            Me.columnTekiyoJo = MyBase.Columns("TekiyoJo")
            Me.columnTekiyoJo2 = MyBase.Columns("TekiyoJo2")
            Me.columnTekiyoKo = MyBase.Columns("TekiyoKo")
            Me.columnTekiyoKbn = MyBase.Columns("TekiyoKbn")
            Me.columnTekiyoJoKoShokyakuRitsu = MyBase.Columns("TekiyoJoKoShokyakuRitsu")
            Me.columnSpecialShokyakuLimitSoto = MyBase.Columns("SpecialShokyakuLimitSoto")
            Me.columnSpecialShokyakuLimit = MyBase.Columns("SpecialShokyakuLimit")
            Me.columnZenkiFusokuGakuUchi = MyBase.Columns("ZenkiFusokuGakuUchi")
            Me.columnZenkiFusokuGaku = MyBase.Columns("ZenkiFusokuGaku")
            Me.columnZenkiChoseiFusokuGaku = MyBase.Columns("ZenkiChoseiFusokuGaku")
            Me.columnTokiAllShokyakuLimitTotal = MyBase.Columns("TokiAllShokyakuLimitTotal")
            Me.columnTokiAllShokyakuLimitTotalKbn = MyBase.Columns("TokiAllShokyakuLimitTotalKbn")
            Me.columnTokiShokyakuGaku = MyBase.Columns("TokiShokyakuGaku")
            Me.columnTokiShokyakuGakuKbn = MyBase.Columns("TokiShokyakuGakuKbn")
            Me.columnSashihikiShokyakuGakuFusoku = MyBase.Columns("SashihikiShokyakuGakuFusoku")
            Me.columnSashihikiShokyakuGakuChoka = MyBase.Columns("SashihikiShokyakuGakuChoka")
            Me.columnChokaZenkiKurikoshiGakuSoto = MyBase.Columns("ChokaZenkiKurikoshiGakuSoto")
            Me.columnChokaZenkiKurikoshiGaku = MyBase.Columns("ChokaZenkiKurikoshiGaku")
            Me.columnChokaTokiNinyoFusokuGaku = MyBase.Columns("ChokaTokiNinyoFusokuGaku")
            Me.columnChokaTokiNinyoTsumitateGaku = MyBase.Columns("ChokaTokiNinyoTsumitateGaku")
            Me.columnChokaYokukiKurikoshiGaku = MyBase.Columns("ChokaYokukiKurikoshiGaku")
            Me.columnFusokuYokukiKurikoshiFusokuGaku = MyBase.Columns("FusokuYokukiKurikoshiFusokuGaku")
            Me.columnFusokuTokiRoundGaku = MyBase.Columns("FusokuTokiRoundGaku")
            Me.columnFusokuYokukiKurikoshiGaku = MyBase.Columns("FusokuYokukiKurikoshiGaku")
            Me.columnFusokuYokukiKurikoshiZenkiGaku = MyBase.Columns("FusokuYokukiKurikoshiZenkiGaku")
            Me.columnFusokuYokukiKurikoshiTokiGaku = MyBase.Columns("FusokuYokukiKurikoshiTokiGaku")
            Me.columnFusokuYokukiKurikoshiTokiGakuKbn = MyBase.Columns("FusokuYokukiKurikoshiTokiGakuKbn")
            Me.columnMergerSpecialShokyakuFusokuGaku = MyBase.Columns("MergerSpecialShokyakuFusokuGaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

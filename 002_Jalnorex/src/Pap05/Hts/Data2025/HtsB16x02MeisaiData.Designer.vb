Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x02MeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnInputMethodKbn As Global.System.Data.DataColumn
        
        Private columnTokiSanshutsuGakuRoundKbn As Global.System.Data.DataColumn
        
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
        
        Private columnSashihikiShutokuGakuUchi As Global.System.Data.DataColumn
        
        Private columnKisoKimatsuKiso As Global.System.Data.DataColumn
        
        Private columnKisoKimatsuTsumitate As Global.System.Data.DataColumn
        
        Private columnKisoTsumitateTorikuzushi As Global.System.Data.DataColumn
        
        Private columnKisoSashihikiKisoSoto As Global.System.Data.DataColumn
        
        Private columnKisoSashihikiKiso As Global.System.Data.DataColumn
        
        Private columnKisoSonkinKeijo As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshiSoto As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnKisoTotal As Global.System.Data.DataColumn
        
        Private columnKisoTotalKbn As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshiSpecialUchi As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshiSpecial As Global.System.Data.DataColumn
        
        Private columnKisoZenkiChoseiKurikoshiSpecial As Global.System.Data.DataColumn
        
        Private columnKisoShokyakuGakuKiso As Global.System.Data.DataColumn
        
        Private columnKisoShokyakuGakuKisoKbn As Global.System.Data.DataColumn
        
        Private columnKyuSashihikiShutoku As Global.System.Data.DataColumn
        
        Private columnKyuSashihikiShutokuKbn As Global.System.Data.DataColumn
        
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
        
        Private columnShokyakuRitsuKakko As Global.System.Data.DataColumn
        
        Private columnShokyakuRitsu As Global.System.Data.DataColumn
        
        Private columnChoseimaeShokyakuGakuKakko As Global.System.Data.DataColumn
        
        Private columnChoseimaeShokyakuGakuKakkoKbn As Global.System.Data.DataColumn
        
        Private columnChoseimaeShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnChoseimaeShokyakuGakuKbn As Global.System.Data.DataColumn
        
        Private columnHoshoRitsu As Global.System.Data.DataColumn
        
        Private columnShokyakuHoshoRitsu As Global.System.Data.DataColumn
        
        Private columnShokyakuHoshoRitsuKbn As Global.System.Data.DataColumn
        
        Private columnKaiteiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKaiteiShokyakuRitsu As Global.System.Data.DataColumn
        
        Private columnKaiteiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnKaiteiShokyakuGakuKbn As Global.System.Data.DataColumn
        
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
        Public Function AddM_HtsB16x02MeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal InputMethodKbn As Boolean,  _
                    ByVal TokiSanshutsuGakuRoundKbn As String,  _
                    ByVal ShisanShurui As String,  _
                    ByVal ShisanKouzou As String,  _
                    ByVal ShisanSaimoku As String,  _
                    ByVal ShutokuDate As Date,  _
                    ByVal JyogyoDate As Date,  _
                    ByVal TokiShokyakuTsuki As Integer,  _
                    ByVal TokiShokyakuTsukiKbn As Boolean,  _
                    ByVal TaiyoNensu As Integer,  _
                    ByVal ShutokuGakuSoto As Decimal,  _
                    ByVal ShutokuGaku As Decimal,  _
                    ByVal AsshukuTsumitateGaku As Decimal,  _
                    ByVal SashihikiShutokuGaku As Decimal,  _
                    ByVal SashihikiShutokuGakuUchi As Decimal,  _
                    ByVal KisoKimatsuKiso As Decimal,  _
                    ByVal KisoKimatsuTsumitate As Decimal,  _
                    ByVal KisoTsumitateTorikuzushi As Decimal,  _
                    ByVal KisoSashihikiKisoSoto As Decimal,  _
                    ByVal KisoSashihikiKiso As Decimal,  _
                    ByVal KisoSonkinKeijo As Decimal,  _
                    ByVal KisoZenkiKurikoshiSoto As Decimal,  _
                    ByVal KisoZenkiKurikoshi As Decimal,  _
                    ByVal KisoTotal As Decimal,  _
                    ByVal KisoTotalKbn As Boolean,  _
                    ByVal KisoZenkiKurikoshiSpecialUchi As Decimal,  _
                    ByVal KisoZenkiKurikoshiSpecial As Decimal,  _
                    ByVal KisoZenkiChoseiKurikoshiSpecial As Decimal,  _
                    ByVal KisoShokyakuGakuKiso As Decimal,  _
                    ByVal KisoShokyakuGakuKisoKbn As Boolean,  _
                    ByVal KyuSashihikiShutoku As Decimal,  _
                    ByVal KyuSashihikiShutokuKbn As Boolean,  _
                    ByVal KyuShokyakuRitsu As Decimal,  _
                    ByVal KyuSanshutsuGaku1 As Decimal,  _
                    ByVal KyuSanshutsuGaku1Kbn As Boolean,  _
                    ByVal KyuZokaRitsu As Integer,  _
                    ByVal KyuZokaGaku As Decimal,  _
                    ByVal KyuZokaGakuKbn As Boolean,  _
                    ByVal KyuNormalShokyakuLimit As Decimal,  _
                    ByVal KyuNormalShokyakuLimitKbn As Boolean,  _
                    ByVal KyuSanshutsuGaku2 As Decimal,  _
                    ByVal KyuSanshutsuGaku2Kbn As Boolean,  _
                    ByVal ShokyakuRitsuKakko As Decimal,  _
                    ByVal ShokyakuRitsu As Decimal,  _
                    ByVal ChoseimaeShokyakuGakuKakko As Decimal,  _
                    ByVal ChoseimaeShokyakuGakuKakkoKbn As Boolean,  _
                    ByVal ChoseimaeShokyakuGaku As Decimal,  _
                    ByVal ChoseimaeShokyakuGakuKbn As Boolean,  _
                    ByVal HoshoRitsu As Decimal,  _
                    ByVal ShokyakuHoshoRitsu As Decimal,  _
                    ByVal ShokyakuHoshoRitsuKbn As Boolean,  _
                    ByVal KaiteiShutokuGaku As Decimal,  _
                    ByVal KaiteiShokyakuRitsu As Decimal,  _
                    ByVal KaiteiShokyakuGaku As Decimal,  _
                    ByVal KaiteiShokyakuGakuKbn As Boolean,  _
                    ByVal ZokaRitsu As Integer,  _
                    ByVal ZokaGaku As Decimal,  _
                    ByVal ZokaGakuKbn As Boolean,  _
                    ByVal NormalShokyakuLimit As Decimal,  _
                    ByVal NormalShokyakuLimitKbn As Boolean,  _
                    ByVal TokiNormalShokyakuLimit As Decimal,  _
                    ByVal TokiNormalShokyakuLimitKbn As Boolean,  _
                    ByVal KubunNumber As String,  _
                    ByVal KubunNumberSub As Integer,  _
                    ByVal TekiyoMeisaiID As Integer,  _
                    ByVal TekiyoJo As String,  _
                    ByVal TekiyoJo2 As String,  _
                    ByVal TekiyoKo As String,  _
                    ByVal TekiyoKbn As Boolean,  _
                    ByVal TekiyoJoKoShokyakuRitsu As Integer,  _
                    ByVal SpecialShokyakuLimitSoto As Decimal,  _
                    ByVal SpecialShokyakuLimit As Decimal,  _
                    ByVal ZenkiFusokuGakuUchi As Decimal,  _
                    ByVal ZenkiFusokuGaku As Decimal,  _
                    ByVal ZenkiChoseiFusokuGaku As Decimal,  _
                    ByVal TokiAllShokyakuLimitTotal As Decimal,  _
                    ByVal TokiAllShokyakuLimitTotalKbn As Boolean,  _
                    ByVal TokiShokyakuGaku As Decimal,  _
                    ByVal TokiShokyakuGakuKbn As Boolean,  _
                    ByVal SashihikiShokyakuGakuFusoku As Decimal,  _
                    ByVal SashihikiShokyakuGakuChoka As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGakuSoto As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGaku As Decimal,  _
                    ByVal ChokaTokiNinyoFusokuGaku As Decimal,  _
                    ByVal ChokaTokiNinyoTsumitateGaku As Decimal,  _
                    ByVal ChokaYokukiKurikoshiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiFusokuGaku As Decimal,  _
                    ByVal FusokuTokiRoundGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiZenkiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiTokiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiTokiGakuKbn As Boolean,  _
                    ByVal MergerSpecialShokyakuFusokuGaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB16x02MeisaiRow
            Dim rowM_HtsB16x02MeisaiRow As M_HtsB16x02MeisaiRow = CType(Me.NewRow,M_HtsB16x02MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, InputMethodKbn, TokiSanshutsuGakuRoundKbn, ShisanShurui, ShisanKouzou, ShisanSaimoku, ShutokuDate, JyogyoDate, TokiShokyakuTsuki, TokiShokyakuTsukiKbn, TaiyoNensu, ShutokuGakuSoto, ShutokuGaku, AsshukuTsumitateGaku, SashihikiShutokuGaku, SashihikiShutokuGakuUchi, KisoKimatsuKiso, KisoKimatsuTsumitate, KisoTsumitateTorikuzushi, KisoSashihikiKisoSoto, KisoSashihikiKiso, KisoSonkinKeijo, KisoZenkiKurikoshiSoto, KisoZenkiKurikoshi, KisoTotal, KisoTotalKbn, KisoZenkiKurikoshiSpecialUchi, KisoZenkiKurikoshiSpecial, KisoZenkiChoseiKurikoshiSpecial, KisoShokyakuGakuKiso, KisoShokyakuGakuKisoKbn, KyuSashihikiShutoku, KyuSashihikiShutokuKbn, KyuShokyakuRitsu, KyuSanshutsuGaku1, KyuSanshutsuGaku1Kbn, KyuZokaRitsu, KyuZokaGaku, KyuZokaGakuKbn, KyuNormalShokyakuLimit, KyuNormalShokyakuLimitKbn, KyuSanshutsuGaku2, KyuSanshutsuGaku2Kbn, ShokyakuRitsuKakko, ShokyakuRitsu, ChoseimaeShokyakuGakuKakko, ChoseimaeShokyakuGakuKakkoKbn, ChoseimaeShokyakuGaku, ChoseimaeShokyakuGakuKbn, HoshoRitsu, ShokyakuHoshoRitsu, ShokyakuHoshoRitsuKbn, KaiteiShutokuGaku, KaiteiShokyakuRitsu, KaiteiShokyakuGaku, KaiteiShokyakuGakuKbn, ZokaRitsu, ZokaGaku, ZokaGakuKbn, NormalShokyakuLimit, NormalShokyakuLimitKbn, TokiNormalShokyakuLimit, TokiNormalShokyakuLimitKbn, KubunNumber, KubunNumberSub, TekiyoMeisaiID, TekiyoJo, TekiyoJo2, TekiyoKo, TekiyoKbn, TekiyoJoKoShokyakuRitsu, SpecialShokyakuLimitSoto, SpecialShokyakuLimit, ZenkiFusokuGakuUchi, ZenkiFusokuGaku, ZenkiChoseiFusokuGaku, TokiAllShokyakuLimitTotal, TokiAllShokyakuLimitTotalKbn, TokiShokyakuGaku, TokiShokyakuGakuKbn, SashihikiShokyakuGakuFusoku, SashihikiShokyakuGakuChoka, ChokaZenkiKurikoshiGakuSoto, ChokaZenkiKurikoshiGaku, ChokaTokiNinyoFusokuGaku, ChokaTokiNinyoTsumitateGaku, ChokaYokukiKurikoshiGaku, FusokuYokukiKurikoshiFusokuGaku, FusokuTokiRoundGaku, FusokuYokukiKurikoshiGaku, FusokuYokukiKurikoshiZenkiGaku, FusokuYokukiKurikoshiTokiGaku, FusokuYokukiKurikoshiTokiGakuKbn, MergerSpecialShokyakuFusokuGaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x02MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x02MeisaiRow)
            Return rowM_HtsB16x02MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB16x02MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB16x02MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x02MeisaiDataTable = CType(MyBase.Clone,M_HtsB16x02MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x02MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnInputMethodKbn = MyBase.Columns("InputMethodKbn")
            Me.columnTokiSanshutsuGakuRoundKbn = MyBase.Columns("TokiSanshutsuGakuRoundKbn")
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
            Me.columnSashihikiShutokuGakuUchi = MyBase.Columns("SashihikiShutokuGakuUchi")
            Me.columnKisoKimatsuKiso = MyBase.Columns("KisoKimatsuKiso")
            Me.columnKisoKimatsuTsumitate = MyBase.Columns("KisoKimatsuTsumitate")
            Me.columnKisoTsumitateTorikuzushi = MyBase.Columns("KisoTsumitateTorikuzushi")
            Me.columnKisoSashihikiKisoSoto = MyBase.Columns("KisoSashihikiKisoSoto")
            Me.columnKisoSashihikiKiso = MyBase.Columns("KisoSashihikiKiso")
            Me.columnKisoSonkinKeijo = MyBase.Columns("KisoSonkinKeijo")
            Me.columnKisoZenkiKurikoshiSoto = MyBase.Columns("KisoZenkiKurikoshiSoto")
            Me.columnKisoZenkiKurikoshi = MyBase.Columns("KisoZenkiKurikoshi")
            Me.columnKisoTotal = MyBase.Columns("KisoTotal")
            Me.columnKisoTotalKbn = MyBase.Columns("KisoTotalKbn")
            Me.columnKisoZenkiKurikoshiSpecialUchi = MyBase.Columns("KisoZenkiKurikoshiSpecialUchi")
            Me.columnKisoZenkiKurikoshiSpecial = MyBase.Columns("KisoZenkiKurikoshiSpecial")
            Me.columnKisoZenkiChoseiKurikoshiSpecial = MyBase.Columns("KisoZenkiChoseiKurikoshiSpecial")
            Me.columnKisoShokyakuGakuKiso = MyBase.Columns("KisoShokyakuGakuKiso")
            Me.columnKisoShokyakuGakuKisoKbn = MyBase.Columns("KisoShokyakuGakuKisoKbn")
            Me.columnKyuSashihikiShutoku = MyBase.Columns("KyuSashihikiShutoku")
            Me.columnKyuSashihikiShutokuKbn = MyBase.Columns("KyuSashihikiShutokuKbn")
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
            Me.columnShokyakuRitsuKakko = MyBase.Columns("ShokyakuRitsuKakko")
            Me.columnShokyakuRitsu = MyBase.Columns("ShokyakuRitsu")
            Me.columnChoseimaeShokyakuGakuKakko = MyBase.Columns("ChoseimaeShokyakuGakuKakko")
            Me.columnChoseimaeShokyakuGakuKakkoKbn = MyBase.Columns("ChoseimaeShokyakuGakuKakkoKbn")
            Me.columnChoseimaeShokyakuGaku = MyBase.Columns("ChoseimaeShokyakuGaku")
            Me.columnChoseimaeShokyakuGakuKbn = MyBase.Columns("ChoseimaeShokyakuGakuKbn")
            Me.columnHoshoRitsu = MyBase.Columns("HoshoRitsu")
            Me.columnShokyakuHoshoRitsu = MyBase.Columns("ShokyakuHoshoRitsu")
            Me.columnShokyakuHoshoRitsuKbn = MyBase.Columns("ShokyakuHoshoRitsuKbn")
            Me.columnKaiteiShutokuGaku = MyBase.Columns("KaiteiShutokuGaku")
            Me.columnKaiteiShokyakuRitsu = MyBase.Columns("KaiteiShokyakuRitsu")
            Me.columnKaiteiShokyakuGaku = MyBase.Columns("KaiteiShokyakuGaku")
            Me.columnKaiteiShokyakuGakuKbn = MyBase.Columns("KaiteiShokyakuGakuKbn")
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

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05x06x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05x06x03Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn
        
        Private columnKimatsuShihonkinGaku As Global.System.Data.DataColumn
        
        Private columnKimatsuJughoinSu As Global.System.Data.DataColumn
        
        Private columnTekiyoKahiKbn As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaHikakkuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaKyuyoShikyuZokaGaku As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaKyuyoShikyuZokaRate As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn As Global.System.Data.DataColumn
        
        Private columnKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaHikakkuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaKyuyoShikyuZokaGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaKyuyoShikyuZokaRate As Global.System.Data.DataColumn
        
        Private columnKoyoshaKyuyoShikyuZokaRateKbn As Global.System.Data.DataColumn
        
        Private columnChoseiKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnChoseiHikakuKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnChoseiKoyoshaKyuyoShikyuZokaGaku As Global.System.Data.DataColumn
        
        Private columnKojoNewKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKokunaiKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKyuyoShiharaiKinGaku As Global.System.Data.DataColumn
        
        Private columnKoyoAnteiJoseiKingaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnChoseiKoyoshaKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnHikakuJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnHikakuJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnHikakuKokunaiKyuyoShikyuGakuSoto As Global.System.Data.DataColumn
        
        Private columnHikakuKokunaiKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKyuyoShiharaiKinGakuSoto As Global.System.Data.DataColumn
        
        Private columnHikakuKyuyoShiharaiKinGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoAnteiJoseiKingakuSoto As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoAnteiJoseiKingaku As Global.System.Data.DataColumn
        
        Private columnHikakuJigyoTsukisu As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaKyuyoGakuKbn As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaHikakuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoshaHikakuKyuyoGakuKbn As Global.System.Data.DataColumn
        
        Private columnTekiyoKoyoshaKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnTekiyoKyuyoTashaShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnTekiyoKoyoAnteiJoseiGaku As Global.System.Data.DataColumn
        
        Private columnTekiyoSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoKoyoshaKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoKyuyoTashaShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoKoyoAnteiJoseiGaku As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn As Global.System.Data.DataColumn
        
        Private columnTokuteiKikanJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnTokuteiKikanJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnTokuteiKoyoshaKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnTokuteiKyuyoTashaShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnTokuteiKoyoAnteiJoseiGaku As Global.System.Data.DataColumn
        
        Private columnTokuteiSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnTokuteiKikanJigyoNendoTsukisu As Global.System.Data.DataColumn
        
        Private columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnRodoshaHakenHoshuKyuyogaku As Global.System.Data.DataColumn
        
        Private columnRodoshaHakenHoshuKyuyogakuTotal As Global.System.Data.DataColumn
        
        Private columnRodoshaHakenHakensakiShiharaiKingakuTotal As Global.System.Data.DataColumn
        
        Private columnRodoshaHakenShogaku As Global.System.Data.DataColumn
        
        Private columnRodoshaHakenKojogaku As Global.System.Data.DataColumn
        
        Private columnHikazeiShotokukazeiJigyogaku As Global.System.Data.DataColumn
        
        Private columnHikazeiShunyukazeiJigyogaku As Global.System.Data.DataColumn
        
        Private columnHikazeiKojogaku As Global.System.Data.DataColumn
        
        Private columnHikazeiKojogakuKbn As Global.System.Data.DataColumn
        
        Private columnHikazeiShotokukazeiJyugyoshasu As Global.System.Data.DataColumn
        
        Private columnHikazeiShunyukazeiJyugyoshasu As Global.System.Data.DataColumn
        
        Private columnHikazeiJyugyoshasu As Global.System.Data.DataColumn
        
        Private columnHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKoyoAnteiKoyoAnteiKojogaku As Global.System.Data.DataColumn
        
        Private columnKoyoAnteiKojogakuChoseiRateBunshi As Global.System.Data.DataColumn
        
        Private columnKoyoAnteiKojogakuChoseiRateBunbo As Global.System.Data.DataColumn
        
        Private columnFukakachiKojogaku As Global.System.Data.DataColumn
        
        Private columnFukakachiKojogakuKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddM_HtsC06x05x06x03Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String, ByVal KimatsuShihonkinGaku As Decimal, ByVal KimatsuJughoinSu As Integer, ByVal TekiyoKahiKbn As Boolean, ByVal KeizokuKoyoshaKyuyoGaku As Decimal, ByVal KeizokuKoyoshaHikakkuKyuyoGaku As Decimal, ByVal KeizokuKoyoshaKyuyoShikyuZokaGaku As Decimal, ByVal KeizokuKoyoshaKyuyoShikyuZokaRate As Decimal, ByVal KeizokuKoyoshaKyuyoShikyuZokaRateKbn As Boolean, ByVal KoyoshaKyuyoGaku As Decimal, ByVal KoyoshaHikakkuKyuyoGaku As Decimal, ByVal KoyoshaKyuyoShikyuZokaGaku As Decimal, ByVal KoyoshaKyuyoShikyuZokaRate As Decimal, ByVal KoyoshaKyuyoShikyuZokaRateKbn As Boolean, ByVal ChoseiKoyoshaKyuyoGaku As Decimal, ByVal ChoseiHikakuKoyoshaKyuyoGaku As Decimal, ByVal ChoseiKoyoshaKyuyoShikyuZokaGaku As Decimal, ByVal KojoNewKoyoshaKyuyoGaku As Decimal, ByVal KokunaiKoyoshaKyuyoGaku As Decimal, ByVal KyuyoShiharaiKinGaku As Decimal, ByVal KoyoAnteiJoseiKingaku As Decimal, ByVal KoyoshaKyuyoShikyuGaku As Decimal, ByVal ChoseiKoyoshaKyuyoShikyuGaku As Decimal, ByVal HikakuJigyoNendoFrom As Date, ByVal HikakuJigyoNendoTo As Date, ByVal HikakuKokunaiKyuyoShikyuGakuSoto As Decimal, ByVal HikakuKokunaiKyuyoShikyuGaku As Decimal, ByVal HikakuKyuyoShiharaiKinGakuSoto As Decimal, ByVal HikakuKyuyoShiharaiKinGaku As Decimal, ByVal HikakuKoyoAnteiJoseiKingakuSoto As Decimal, ByVal HikakuKoyoAnteiJoseiKingaku As Decimal, ByVal HikakuJigyoTsukisu As Integer, ByVal HikakuKoyoshaKyuyoGaku As Decimal, ByVal HikakuKoyoshaKyuyoGakuKbn As Boolean, ByVal KeizokuKoyoshaHikakuKyuyoGaku As Decimal, ByVal KeizokuKoyoshaHikakuKyuyoGakuKbn As Boolean, ByVal TekiyoKoyoshaKyuyoShikyuGaku As Decimal, ByVal TekiyoKyuyoTashaShiharaiGaku As Decimal, ByVal TekiyoKoyoAnteiJoseiGaku As Decimal, ByVal TekiyoSashihikiGaku As Decimal, ByVal TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal, ByVal ZenJigyoNendoJigyoNendoFrom As Date, ByVal ZenJigyoNendoJigyoNendoTo As Date, ByVal ZenJigyoNendoKoyoshaKyuyoShikyuGaku As Decimal, ByVal ZenJigyoNendoKyuyoTashaShiharaiGaku As Decimal, ByVal ZenJigyoNendoKoyoAnteiJoseiGaku As Decimal, ByVal ZenJigyoNendoSashihikiGaku As Decimal, ByVal ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal, ByVal ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn As Boolean, ByVal TokuteiKikanJigyoNendoFrom As Date, ByVal TokuteiKikanJigyoNendoTo As Date, ByVal TokuteiKoyoshaKyuyoShikyuGaku As Decimal, ByVal TokuteiKyuyoTashaShiharaiGaku As Decimal, ByVal TokuteiKoyoAnteiJoseiGaku As Decimal, ByVal TokuteiSashihikiGaku As Decimal, ByVal TokuteiKikanJigyoNendoTsukisu As Integer, ByVal TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal, ByVal RodoshaHakenHoshuKyuyogaku As Decimal, ByVal RodoshaHakenHoshuKyuyogakuTotal As Decimal, ByVal RodoshaHakenHakensakiShiharaiKingakuTotal As Decimal, ByVal RodoshaHakenShogaku As Decimal, ByVal RodoshaHakenKojogaku As Decimal, ByVal HikazeiShotokukazeiJigyogaku As Decimal, ByVal HikazeiShunyukazeiJigyogaku As Decimal, ByVal HikazeiKojogaku As Decimal, ByVal HikazeiKojogakuKbn As Boolean, ByVal HikazeiShotokukazeiJyugyoshasu As Integer, ByVal HikazeiShunyukazeiJyugyoshasu As Integer, ByVal HikazeiJyugyoshasu As Integer, ByVal HoshuKyuyoGaku As Decimal, ByVal KoyoAnteiKoyoAnteiKojogaku As Decimal, ByVal KoyoAnteiKojogakuChoseiRateBunshi As Decimal, ByVal KoyoAnteiKojogakuChoseiRateBunbo As Decimal, ByVal FukakachiKojogaku As Decimal, ByVal FukakachiKojogakuKbn As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsC06x05x06x03Row
            Dim rowM_HtsC06x05x06x03Row As M_HtsC06x05x06x03Row = CType(Me.NewRow,M_HtsC06x05x06x03Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, KimatsuShihonkinGaku, KimatsuJughoinSu, TekiyoKahiKbn, KeizokuKoyoshaKyuyoGaku, KeizokuKoyoshaHikakkuKyuyoGaku, KeizokuKoyoshaKyuyoShikyuZokaGaku, KeizokuKoyoshaKyuyoShikyuZokaRate, KeizokuKoyoshaKyuyoShikyuZokaRateKbn, KoyoshaKyuyoGaku, KoyoshaHikakkuKyuyoGaku, KoyoshaKyuyoShikyuZokaGaku, KoyoshaKyuyoShikyuZokaRate, KoyoshaKyuyoShikyuZokaRateKbn, ChoseiKoyoshaKyuyoGaku, ChoseiHikakuKoyoshaKyuyoGaku, ChoseiKoyoshaKyuyoShikyuZokaGaku, KojoNewKoyoshaKyuyoGaku, KokunaiKoyoshaKyuyoGaku, KyuyoShiharaiKinGaku, KoyoAnteiJoseiKingaku, KoyoshaKyuyoShikyuGaku, ChoseiKoyoshaKyuyoShikyuGaku, HikakuJigyoNendoFrom, HikakuJigyoNendoTo, HikakuKokunaiKyuyoShikyuGakuSoto, HikakuKokunaiKyuyoShikyuGaku, HikakuKyuyoShiharaiKinGakuSoto, HikakuKyuyoShiharaiKinGaku, HikakuKoyoAnteiJoseiKingakuSoto, HikakuKoyoAnteiJoseiKingaku, HikakuJigyoTsukisu, HikakuKoyoshaKyuyoGaku, HikakuKoyoshaKyuyoGakuKbn, KeizokuKoyoshaHikakuKyuyoGaku, KeizokuKoyoshaHikakuKyuyoGakuKbn, TekiyoKoyoshaKyuyoShikyuGaku, TekiyoKyuyoTashaShiharaiGaku, TekiyoKoyoAnteiJoseiGaku, TekiyoSashihikiGaku, TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, ZenJigyoNendoJigyoNendoFrom, ZenJigyoNendoJigyoNendoTo, ZenJigyoNendoKoyoshaKyuyoShikyuGaku, ZenJigyoNendoKyuyoTashaShiharaiGaku, ZenJigyoNendoKoyoAnteiJoseiGaku, ZenJigyoNendoSashihikiGaku, ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn, TokuteiKikanJigyoNendoFrom, TokuteiKikanJigyoNendoTo, TokuteiKoyoshaKyuyoShikyuGaku, TokuteiKyuyoTashaShiharaiGaku, TokuteiKoyoAnteiJoseiGaku, TokuteiSashihikiGaku, TokuteiKikanJigyoNendoTsukisu, TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, RodoshaHakenHoshuKyuyogaku, RodoshaHakenHoshuKyuyogakuTotal, RodoshaHakenHakensakiShiharaiKingakuTotal, RodoshaHakenShogaku, RodoshaHakenKojogaku, HikazeiShotokukazeiJigyogaku, HikazeiShunyukazeiJigyogaku, HikazeiKojogaku, HikazeiKojogakuKbn, HikazeiShotokukazeiJyugyoshasu, HikazeiShunyukazeiJyugyoshasu, HikazeiJyugyoshasu, HoshuKyuyoGaku, KoyoAnteiKoyoAnteiKojogaku, KoyoAnteiKojogakuChoseiRateBunshi, KoyoAnteiKojogakuChoseiRateBunbo, FukakachiKojogaku, FukakachiKojogakuKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x05x06x03Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x05x06x03Row)
            Return rowM_HtsC06x05x06x03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC06x05x06x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsC06x05x06x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x05x06x03DataTable = CType(MyBase.Clone,M_HtsC06x05x06x03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x05x06x03DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnKimatsuShihonkinGaku = MyBase.Columns("KimatsuShihonkinGaku")
            Me.columnKimatsuJughoinSu = MyBase.Columns("KimatsuJughoinSu")
            Me.columnTekiyoKahiKbn = MyBase.Columns("TekiyoKahiKbn")
            Me.columnKeizokuKoyoshaKyuyoGaku = MyBase.Columns("KeizokuKoyoshaKyuyoGaku")
            Me.columnKeizokuKoyoshaHikakkuKyuyoGaku = MyBase.Columns("KeizokuKoyoshaHikakkuKyuyoGaku")
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuZokaGaku")
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuZokaRate")
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuZokaRateKbn")
            Me.columnKoyoshaKyuyoGaku = MyBase.Columns("KoyoshaKyuyoGaku")
            Me.columnKoyoshaHikakkuKyuyoGaku = MyBase.Columns("KoyoshaHikakkuKyuyoGaku")
            Me.columnKoyoshaKyuyoShikyuZokaGaku = MyBase.Columns("KoyoshaKyuyoShikyuZokaGaku")
            Me.columnKoyoshaKyuyoShikyuZokaRate = MyBase.Columns("KoyoshaKyuyoShikyuZokaRate")
            Me.columnKoyoshaKyuyoShikyuZokaRateKbn = MyBase.Columns("KoyoshaKyuyoShikyuZokaRateKbn")
            Me.columnChoseiKoyoshaKyuyoGaku = MyBase.Columns("ChoseiKoyoshaKyuyoGaku")
            Me.columnChoseiHikakuKoyoshaKyuyoGaku = MyBase.Columns("ChoseiHikakuKoyoshaKyuyoGaku")
            Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku = MyBase.Columns("ChoseiKoyoshaKyuyoShikyuZokaGaku")
            Me.columnKojoNewKoyoshaKyuyoGaku = MyBase.Columns("KojoNewKoyoshaKyuyoGaku")
            Me.columnKokunaiKoyoshaKyuyoGaku = MyBase.Columns("KokunaiKoyoshaKyuyoGaku")
            Me.columnKyuyoShiharaiKinGaku = MyBase.Columns("KyuyoShiharaiKinGaku")
            Me.columnKoyoAnteiJoseiKingaku = MyBase.Columns("KoyoAnteiJoseiKingaku")
            Me.columnKoyoshaKyuyoShikyuGaku = MyBase.Columns("KoyoshaKyuyoShikyuGaku")
            Me.columnChoseiKoyoshaKyuyoShikyuGaku = MyBase.Columns("ChoseiKoyoshaKyuyoShikyuGaku")
            Me.columnHikakuJigyoNendoFrom = MyBase.Columns("HikakuJigyoNendoFrom")
            Me.columnHikakuJigyoNendoTo = MyBase.Columns("HikakuJigyoNendoTo")
            Me.columnHikakuKokunaiKyuyoShikyuGakuSoto = MyBase.Columns("HikakuKokunaiKyuyoShikyuGakuSoto")
            Me.columnHikakuKokunaiKyuyoShikyuGaku = MyBase.Columns("HikakuKokunaiKyuyoShikyuGaku")
            Me.columnHikakuKyuyoShiharaiKinGakuSoto = MyBase.Columns("HikakuKyuyoShiharaiKinGakuSoto")
            Me.columnHikakuKyuyoShiharaiKinGaku = MyBase.Columns("HikakuKyuyoShiharaiKinGaku")
            Me.columnHikakuKoyoAnteiJoseiKingakuSoto = MyBase.Columns("HikakuKoyoAnteiJoseiKingakuSoto")
            Me.columnHikakuKoyoAnteiJoseiKingaku = MyBase.Columns("HikakuKoyoAnteiJoseiKingaku")
            Me.columnHikakuJigyoTsukisu = MyBase.Columns("HikakuJigyoTsukisu")
            Me.columnHikakuKoyoshaKyuyoGaku = MyBase.Columns("HikakuKoyoshaKyuyoGaku")
            Me.columnHikakuKoyoshaKyuyoGakuKbn = MyBase.Columns("HikakuKoyoshaKyuyoGakuKbn")
            Me.columnKeizokuKoyoshaHikakuKyuyoGaku = MyBase.Columns("KeizokuKoyoshaHikakuKyuyoGaku")
            Me.columnKeizokuKoyoshaHikakuKyuyoGakuKbn = MyBase.Columns("KeizokuKoyoshaHikakuKyuyoGakuKbn")
            Me.columnTekiyoKoyoshaKyuyoShikyuGaku = MyBase.Columns("TekiyoKoyoshaKyuyoShikyuGaku")
            Me.columnTekiyoKyuyoTashaShiharaiGaku = MyBase.Columns("TekiyoKyuyoTashaShiharaiGaku")
            Me.columnTekiyoKoyoAnteiJoseiGaku = MyBase.Columns("TekiyoKoyoAnteiJoseiGaku")
            Me.columnTekiyoSashihikiGaku = MyBase.Columns("TekiyoSashihikiGaku")
            Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku = MyBase.Columns("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku")
            Me.columnZenJigyoNendoJigyoNendoFrom = MyBase.Columns("ZenJigyoNendoJigyoNendoFrom")
            Me.columnZenJigyoNendoJigyoNendoTo = MyBase.Columns("ZenJigyoNendoJigyoNendoTo")
            Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku = MyBase.Columns("ZenJigyoNendoKoyoshaKyuyoShikyuGaku")
            Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku = MyBase.Columns("ZenJigyoNendoKyuyoTashaShiharaiGaku")
            Me.columnZenJigyoNendoKoyoAnteiJoseiGaku = MyBase.Columns("ZenJigyoNendoKoyoAnteiJoseiGaku")
            Me.columnZenJigyoNendoSashihikiGaku = MyBase.Columns("ZenJigyoNendoSashihikiGaku")
            Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = MyBase.Columns("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku")
            Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = MyBase.Columns("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn")
            Me.columnTokuteiKikanJigyoNendoFrom = MyBase.Columns("TokuteiKikanJigyoNendoFrom")
            Me.columnTokuteiKikanJigyoNendoTo = MyBase.Columns("TokuteiKikanJigyoNendoTo")
            Me.columnTokuteiKoyoshaKyuyoShikyuGaku = MyBase.Columns("TokuteiKoyoshaKyuyoShikyuGaku")
            Me.columnTokuteiKyuyoTashaShiharaiGaku = MyBase.Columns("TokuteiKyuyoTashaShiharaiGaku")
            Me.columnTokuteiKoyoAnteiJoseiGaku = MyBase.Columns("TokuteiKoyoAnteiJoseiGaku")
            Me.columnTokuteiSashihikiGaku = MyBase.Columns("TokuteiSashihikiGaku")
            Me.columnTokuteiKikanJigyoNendoTsukisu = MyBase.Columns("TokuteiKikanJigyoNendoTsukisu")
            Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku = MyBase.Columns("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku")
            Me.columnRodoshaHakenHoshuKyuyogaku = MyBase.Columns("RodoshaHakenHoshuKyuyogaku")
            Me.columnRodoshaHakenHoshuKyuyogakuTotal = MyBase.Columns("RodoshaHakenHoshuKyuyogakuTotal")
            Me.columnRodoshaHakenHakensakiShiharaiKingakuTotal = MyBase.Columns("RodoshaHakenHakensakiShiharaiKingakuTotal")
            Me.columnRodoshaHakenShogaku = MyBase.Columns("RodoshaHakenShogaku")
            Me.columnRodoshaHakenKojogaku = MyBase.Columns("RodoshaHakenKojogaku")
            Me.columnHikazeiShotokukazeiJigyogaku = MyBase.Columns("HikazeiShotokukazeiJigyogaku")
            Me.columnHikazeiShunyukazeiJigyogaku = MyBase.Columns("HikazeiShunyukazeiJigyogaku")
            Me.columnHikazeiKojogaku = MyBase.Columns("HikazeiKojogaku")
            Me.columnHikazeiKojogakuKbn = MyBase.Columns("HikazeiKojogakuKbn")
            Me.columnHikazeiShotokukazeiJyugyoshasu = MyBase.Columns("HikazeiShotokukazeiJyugyoshasu")
            Me.columnHikazeiShunyukazeiJyugyoshasu = MyBase.Columns("HikazeiShunyukazeiJyugyoshasu")
            Me.columnHikazeiJyugyoshasu = MyBase.Columns("HikazeiJyugyoshasu")
            Me.columnHoshuKyuyoGaku = MyBase.Columns("HoshuKyuyoGaku")
            Me.columnKoyoAnteiKoyoAnteiKojogaku = MyBase.Columns("KoyoAnteiKoyoAnteiKojogaku")
            Me.columnKoyoAnteiKojogakuChoseiRateBunshi = MyBase.Columns("KoyoAnteiKojogakuChoseiRateBunshi")
            Me.columnKoyoAnteiKojogakuChoseiRateBunbo = MyBase.Columns("KoyoAnteiKojogakuChoseiRateBunbo")
            Me.columnFukakachiKojogaku = MyBase.Columns("FukakachiKojogaku")
            Me.columnFukakachiKojogakuKbn = MyBase.Columns("FukakachiKojogakuKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05x06x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05x06x03Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnKimatsuShihonkinGaku = New Global.System.Data.DataColumn("KimatsuShihonkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuShihonkinGaku)
            Me.columnKimatsuJughoinSu = New Global.System.Data.DataColumn("KimatsuJughoinSu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuJughoinSu)
            Me.columnTekiyoKahiKbn = New Global.System.Data.DataColumn("TekiyoKahiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKahiKbn)
            Me.columnKeizokuKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoGaku)
            Me.columnKeizokuKoyoshaHikakkuKyuyoGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaHikakkuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaHikakkuKyuyoGaku)
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku)
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuZokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate)
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn)
            Me.columnKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoGaku)
            Me.columnKoyoshaHikakkuKyuyoGaku = New Global.System.Data.DataColumn("KoyoshaHikakkuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaHikakkuKyuyoGaku)
            Me.columnKoyoshaKyuyoShikyuZokaGaku = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaGaku)
            Me.columnKoyoshaKyuyoShikyuZokaRate = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaRate)
            Me.columnKoyoshaKyuyoShikyuZokaRateKbn = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaRateKbn)
            Me.columnChoseiKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("ChoseiKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKoyoshaKyuyoGaku)
            Me.columnChoseiHikakuKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiHikakuKoyoshaKyuyoGaku)
            Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku = New Global.System.Data.DataColumn("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku)
            Me.columnKojoNewKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KojoNewKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoNewKoyoshaKyuyoGaku)
            Me.columnKokunaiKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KokunaiKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokunaiKoyoshaKyuyoGaku)
            Me.columnKyuyoShiharaiKinGaku = New Global.System.Data.DataColumn("KyuyoShiharaiKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyoShiharaiKinGaku)
            Me.columnKoyoAnteiJoseiKingaku = New Global.System.Data.DataColumn("KoyoAnteiJoseiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoAnteiJoseiKingaku)
            Me.columnKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuGaku)
            Me.columnChoseiKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("ChoseiKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKoyoshaKyuyoShikyuGaku)
            Me.columnHikakuJigyoNendoFrom = New Global.System.Data.DataColumn("HikakuJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuJigyoNendoFrom)
            Me.columnHikakuJigyoNendoTo = New Global.System.Data.DataColumn("HikakuJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuJigyoNendoTo)
            Me.columnHikakuKokunaiKyuyoShikyuGakuSoto = New Global.System.Data.DataColumn("HikakuKokunaiKyuyoShikyuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKokunaiKyuyoShikyuGakuSoto)
            Me.columnHikakuKokunaiKyuyoShikyuGaku = New Global.System.Data.DataColumn("HikakuKokunaiKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKokunaiKyuyoShikyuGaku)
            Me.columnHikakuKyuyoShiharaiKinGakuSoto = New Global.System.Data.DataColumn("HikakuKyuyoShiharaiKinGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyuyoShiharaiKinGakuSoto)
            Me.columnHikakuKyuyoShiharaiKinGaku = New Global.System.Data.DataColumn("HikakuKyuyoShiharaiKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyuyoShiharaiKinGaku)
            Me.columnHikakuKoyoAnteiJoseiKingakuSoto = New Global.System.Data.DataColumn("HikakuKoyoAnteiJoseiKingakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoAnteiJoseiKingakuSoto)
            Me.columnHikakuKoyoAnteiJoseiKingaku = New Global.System.Data.DataColumn("HikakuKoyoAnteiJoseiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoAnteiJoseiKingaku)
            Me.columnHikakuJigyoTsukisu = New Global.System.Data.DataColumn("HikakuJigyoTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuJigyoTsukisu)
            Me.columnHikakuKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("HikakuKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaKyuyoGaku)
            Me.columnHikakuKoyoshaKyuyoGakuKbn = New Global.System.Data.DataColumn("HikakuKoyoshaKyuyoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaKyuyoGakuKbn)
            Me.columnKeizokuKoyoshaHikakuKyuyoGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaHikakuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaHikakuKyuyoGaku)
            Me.columnKeizokuKoyoshaHikakuKyuyoGakuKbn = New Global.System.Data.DataColumn("KeizokuKoyoshaHikakuKyuyoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaHikakuKyuyoGakuKbn)
            Me.columnTekiyoKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKoyoshaKyuyoShikyuGaku)
            Me.columnTekiyoKyuyoTashaShiharaiGaku = New Global.System.Data.DataColumn("TekiyoKyuyoTashaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKyuyoTashaShiharaiGaku)
            Me.columnTekiyoKoyoAnteiJoseiGaku = New Global.System.Data.DataColumn("TekiyoKoyoAnteiJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKoyoAnteiJoseiGaku)
            Me.columnTekiyoSashihikiGaku = New Global.System.Data.DataColumn("TekiyoSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoSashihikiGaku)
            Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnZenJigyoNendoJigyoNendoFrom = New Global.System.Data.DataColumn("ZenJigyoNendoJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoJigyoNendoFrom)
            Me.columnZenJigyoNendoJigyoNendoTo = New Global.System.Data.DataColumn("ZenJigyoNendoJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoJigyoNendoTo)
            Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku)
            Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKyuyoTashaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku)
            Me.columnZenJigyoNendoKoyoAnteiJoseiGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKoyoAnteiJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKoyoAnteiJoseiGaku)
            Me.columnZenJigyoNendoSashihikiGaku = New Global.System.Data.DataColumn("ZenJigyoNendoSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoSashihikiGaku)
            Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = New Global.System.Data.DataColumn("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn)
            Me.columnTokuteiKikanJigyoNendoFrom = New Global.System.Data.DataColumn("TokuteiKikanJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanJigyoNendoFrom)
            Me.columnTokuteiKikanJigyoNendoTo = New Global.System.Data.DataColumn("TokuteiKikanJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanJigyoNendoTo)
            Me.columnTokuteiKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("TokuteiKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKoyoshaKyuyoShikyuGaku)
            Me.columnTokuteiKyuyoTashaShiharaiGaku = New Global.System.Data.DataColumn("TokuteiKyuyoTashaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKyuyoTashaShiharaiGaku)
            Me.columnTokuteiKoyoAnteiJoseiGaku = New Global.System.Data.DataColumn("TokuteiKoyoAnteiJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKoyoAnteiJoseiGaku)
            Me.columnTokuteiSashihikiGaku = New Global.System.Data.DataColumn("TokuteiSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiSashihikiGaku)
            Me.columnTokuteiKikanJigyoNendoTsukisu = New Global.System.Data.DataColumn("TokuteiKikanJigyoNendoTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanJigyoNendoTsukisu)
            Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnRodoshaHakenHoshuKyuyogaku = New Global.System.Data.DataColumn("RodoshaHakenHoshuKyuyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoshaHakenHoshuKyuyogaku)
            Me.columnRodoshaHakenHoshuKyuyogakuTotal = New Global.System.Data.DataColumn("RodoshaHakenHoshuKyuyogakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoshaHakenHoshuKyuyogakuTotal)
            Me.columnRodoshaHakenHakensakiShiharaiKingakuTotal = New Global.System.Data.DataColumn("RodoshaHakenHakensakiShiharaiKingakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoshaHakenHakensakiShiharaiKingakuTotal)
            Me.columnRodoshaHakenShogaku = New Global.System.Data.DataColumn("RodoshaHakenShogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoshaHakenShogaku)
            Me.columnRodoshaHakenKojogaku = New Global.System.Data.DataColumn("RodoshaHakenKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoshaHakenKojogaku)
            Me.columnHikazeiShotokukazeiJigyogaku = New Global.System.Data.DataColumn("HikazeiShotokukazeiJigyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiShotokukazeiJigyogaku)
            Me.columnHikazeiShunyukazeiJigyogaku = New Global.System.Data.DataColumn("HikazeiShunyukazeiJigyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiShunyukazeiJigyogaku)
            Me.columnHikazeiKojogaku = New Global.System.Data.DataColumn("HikazeiKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKojogaku)
            Me.columnHikazeiKojogakuKbn = New Global.System.Data.DataColumn("HikazeiKojogakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKojogakuKbn)
            Me.columnHikazeiShotokukazeiJyugyoshasu = New Global.System.Data.DataColumn("HikazeiShotokukazeiJyugyoshasu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiShotokukazeiJyugyoshasu)
            Me.columnHikazeiShunyukazeiJyugyoshasu = New Global.System.Data.DataColumn("HikazeiShunyukazeiJyugyoshasu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiShunyukazeiJyugyoshasu)
            Me.columnHikazeiJyugyoshasu = New Global.System.Data.DataColumn("HikazeiJyugyoshasu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiJyugyoshasu)
            Me.columnHoshuKyuyoGaku = New Global.System.Data.DataColumn("HoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoshuKyuyoGaku)
            Me.columnKoyoAnteiKoyoAnteiKojogaku = New Global.System.Data.DataColumn("KoyoAnteiKoyoAnteiKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoAnteiKoyoAnteiKojogaku)
            Me.columnKoyoAnteiKojogakuChoseiRateBunshi = New Global.System.Data.DataColumn("KoyoAnteiKojogakuChoseiRateBunshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoAnteiKojogakuChoseiRateBunshi)
            Me.columnKoyoAnteiKojogakuChoseiRateBunbo = New Global.System.Data.DataColumn("KoyoAnteiKojogakuChoseiRateBunbo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoAnteiKojogakuChoseiRateBunbo)
            Me.columnFukakachiKojogaku = New Global.System.Data.DataColumn("FukakachiKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiKojogaku)
            Me.columnFukakachiKojogakuKbn = New Global.System.Data.DataColumn("FukakachiKojogakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiKojogakuKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC06x05x06x03Row() As M_HtsC06x05x06x03Row
            Return CType(Me.NewRow,M_HtsC06x05x06x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x05x06x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x05x06x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected  Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC06x05x06x03RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x06x03RowChanged(Me, New M_HtsC06x05x06x03RowChangeEvent(CType(e.Row,M_HtsC06x05x06x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected  Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC06x05x06x03RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x06x03RowChanging(Me, New M_HtsC06x05x06x03RowChangeEvent(CType(e.Row,M_HtsC06x05x06x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected  Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC06x05x06x03RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x06x03RowDeleted(Me, New M_HtsC06x05x06x03RowChangeEvent(CType(e.Row,M_HtsC06x05x06x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected  Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC06x05x06x03RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x06x03RowDeleting(Me, New M_HtsC06x05x06x03RowChangeEvent(CType(e.Row,M_HtsC06x05x06x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x05x06x03Row(ByVal row As M_HtsC06x05x06x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC06x05x06x03Data = New HtsC06x05x06x03Data()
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
            attribute2.FixedValue = "M_HtsC06x05x06x03DataTable"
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
    
End Class
End Namespace

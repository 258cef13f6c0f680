Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x07Data
    Inherits Global.System.Data.DataSet
    Partial Public Class M_HtsB06x07DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x07Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoHikakuKyuyoShikyuGaku As Global.System.Data.DataColumn
        
        Private columnKimatsuShihonkinGaku As Global.System.Data.DataColumn
        
        Private columnKimatsujugyoinSu As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoZokaRate As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoZokaRateKbn As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoTekiyoYoken2 As Global.System.Data.DataColumn
        
        Private columnKeizokuKoyoTekiyoYoken3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoSpecialKojoHantei1 As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuSogaku As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuSogakuSotogaku As Global.System.Data.DataColumn
        
        Private columnTokuteizeigakuKojoKiteiTekiyoHantei As Global.System.Data.DataColumn
        
        Private columnKokunaisetsubiTekiyoYoken As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoSpecialKojoHantei2 As Global.System.Data.DataColumn
        
        Private columnKijunShotokuKingakuBunshi As Global.System.Data.DataColumn
        
        Private columnKijunShotokuKingakuBunshiKbn As Global.System.Data.DataColumn
        
        Private columnKijunShotokuKingakuBunbo As Global.System.Data.DataColumn
        
        Private columnKijunShotokuKingakuBunboKbn As Global.System.Data.DataColumn
        
        Private columnKijunShotokuKingaku As Global.System.Data.DataColumn
        
        Private columnKijunShotokuKingakuKbn As Global.System.Data.DataColumn
        
        Private columnZenJigyonendoKijunShotokuKingakuKei As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuTekiyoYoken As Global.System.Data.DataColumn
        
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
        
        Private columnSonEkiGenkaShokyakuhi As Global.System.Data.DataColumn
        
        Private columnTokubetsuShokyakuJumbikinTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnGenkaShokyakuhiTotal As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKikanJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanJigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKikanJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanJigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKoyoshaKyuyoShikyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKyuyoTashaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKyuyoTashaShiharaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKoyoAnteiJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKoyoAnteiJoseiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKikanJigyoNendoTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanJigyoNendoTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonEkiGenkaShokyakuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonEkiGenkaShokyakuhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokubetsuShokyakuJumbikinTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuShokyakuJumbikinTsumitateGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenkaShokyakuhiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkaShokyakuhiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x07Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x07Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x07RowChanging As M_HtsB06x07RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x07RowChanged As M_HtsB06x07RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x07RowDeleting As M_HtsB06x07RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x07RowDeleted As M_HtsB06x07RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x07Row(ByVal row As M_HtsB06x07Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x07Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KeizokuKoyoKyuyoShikyuGaku As Decimal,  _
                    ByVal KeizokuKoyoHikakuKyuyoShikyuGaku As Decimal,  _
                    ByVal KimatsuShihonkinGaku As Decimal,  _
                    ByVal KimatsujugyoinSu As Integer,  _
                    ByVal KeizokuKoyoZokaRate As Decimal,  _
                    ByVal KeizokuKoyoZokaRateKbn As Boolean,  _
                    ByVal KeizokuKoyoTekiyoYoken2 As Boolean,  _
                    ByVal KeizokuKoyoTekiyoYoken3 As Boolean,  _
                    ByVal SangyoKyosoSpecialKojoHantei1 As Boolean,  _
                    ByVal TokiShokyakuSogaku As Decimal,  _
                    ByVal TokiShokyakuSogakuSotogaku As Decimal,  _
                    ByVal TokuteizeigakuKojoKiteiTekiyoHantei As Boolean,  _
                    ByVal KokunaisetsubiTekiyoYoken As Boolean,  _
                    ByVal SangyoKyosoSpecialKojoHantei2 As Boolean,  _
                    ByVal KijunShotokuKingakuBunshi As Integer,  _
                    ByVal KijunShotokuKingakuBunshiKbn As Boolean,  _
                    ByVal KijunShotokuKingakuBunbo As Integer,  _
                    ByVal KijunShotokuKingakuBunboKbn As Boolean,  _
                    ByVal KijunShotokuKingaku As Decimal,  _
                    ByVal KijunShotokuKingakuKbn As Boolean,  _
                    ByVal ZenJigyonendoKijunShotokuKingakuKei As Decimal,  _
                    ByVal ShotokuKingakuTekiyoYoken As Boolean,  _
                    ByVal TekiyoKoyoshaKyuyoShikyuGaku As Decimal,  _
                    ByVal TekiyoKyuyoTashaShiharaiGaku As Decimal,  _
                    ByVal TekiyoKoyoAnteiJoseiGaku As Decimal,  _
                    ByVal TekiyoSashihikiGaku As Decimal,  _
                    ByVal TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal,  _
                    ByVal ZenJigyoNendoJigyoNendoFrom As Date,  _
                    ByVal ZenJigyoNendoJigyoNendoTo As Date,  _
                    ByVal ZenJigyoNendoKoyoshaKyuyoShikyuGaku As Decimal,  _
                    ByVal ZenJigyoNendoKyuyoTashaShiharaiGaku As Decimal,  _
                    ByVal ZenJigyoNendoKoyoAnteiJoseiGaku As Decimal,  _
                    ByVal ZenJigyoNendoSashihikiGaku As Decimal,  _
                    ByVal ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal,  _
                    ByVal ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn As Boolean,  _
                    ByVal TokuteiKikanJigyoNendoFrom As Date,  _
                    ByVal TokuteiKikanJigyoNendoTo As Date,  _
                    ByVal TokuteiKoyoshaKyuyoShikyuGaku As Decimal,  _
                    ByVal TokuteiKyuyoTashaShiharaiGaku As Decimal,  _
                    ByVal TokuteiKoyoAnteiJoseiGaku As Decimal,  _
                    ByVal TokuteiSashihikiGaku As Decimal,  _
                    ByVal TokuteiKikanJigyoNendoTsukisu As Integer,  _
                    ByVal TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal,  _
                    ByVal SonEkiGenkaShokyakuhi As Decimal,  _
                    ByVal TokubetsuShokyakuJumbikinTsumitateGaku As Decimal,  _
                    ByVal GenkaShokyakuhiTotal As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x07Row
            Dim rowM_HtsB06x07Row As M_HtsB06x07Row = CType(Me.NewRow,M_HtsB06x07Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KeizokuKoyoKyuyoShikyuGaku, KeizokuKoyoHikakuKyuyoShikyuGaku, KimatsuShihonkinGaku, KimatsujugyoinSu, KeizokuKoyoZokaRate, KeizokuKoyoZokaRateKbn, KeizokuKoyoTekiyoYoken2, KeizokuKoyoTekiyoYoken3, SangyoKyosoSpecialKojoHantei1, TokiShokyakuSogaku, TokiShokyakuSogakuSotogaku, TokuteizeigakuKojoKiteiTekiyoHantei, KokunaisetsubiTekiyoYoken, SangyoKyosoSpecialKojoHantei2, KijunShotokuKingakuBunshi, KijunShotokuKingakuBunshiKbn, KijunShotokuKingakuBunbo, KijunShotokuKingakuBunboKbn, KijunShotokuKingaku, KijunShotokuKingakuKbn, ZenJigyonendoKijunShotokuKingakuKei, ShotokuKingakuTekiyoYoken, TekiyoKoyoshaKyuyoShikyuGaku, TekiyoKyuyoTashaShiharaiGaku, TekiyoKoyoAnteiJoseiGaku, TekiyoSashihikiGaku, TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, ZenJigyoNendoJigyoNendoFrom, ZenJigyoNendoJigyoNendoTo, ZenJigyoNendoKoyoshaKyuyoShikyuGaku, ZenJigyoNendoKyuyoTashaShiharaiGaku, ZenJigyoNendoKoyoAnteiJoseiGaku, ZenJigyoNendoSashihikiGaku, ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn, TokuteiKikanJigyoNendoFrom, TokuteiKikanJigyoNendoTo, TokuteiKoyoshaKyuyoShikyuGaku, TokuteiKyuyoTashaShiharaiGaku, TokuteiKoyoAnteiJoseiGaku, TokuteiSashihikiGaku, TokuteiKikanJigyoNendoTsukisu, TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, SonEkiGenkaShokyakuhi, TokubetsuShokyakuJumbikinTsumitateGaku, GenkaShokyakuhiTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x07Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x07Row)
            Return rowM_HtsB06x07Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x07Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x07Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x07DataTable = CType(MyBase.Clone,M_HtsB06x07DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x07DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKeizokuKoyoKyuyoShikyuGaku = MyBase.Columns("KeizokuKoyoKyuyoShikyuGaku")
            Me.columnKeizokuKoyoHikakuKyuyoShikyuGaku = MyBase.Columns("KeizokuKoyoHikakuKyuyoShikyuGaku")
            Me.columnKimatsuShihonkinGaku = MyBase.Columns("KimatsuShihonkinGaku")
            Me.columnKimatsujugyoinSu = MyBase.Columns("KimatsujugyoinSu")
            Me.columnKeizokuKoyoZokaRate = MyBase.Columns("KeizokuKoyoZokaRate")
            Me.columnKeizokuKoyoZokaRateKbn = MyBase.Columns("KeizokuKoyoZokaRateKbn")
            Me.columnKeizokuKoyoTekiyoYoken2 = MyBase.Columns("KeizokuKoyoTekiyoYoken2")
            Me.columnKeizokuKoyoTekiyoYoken3 = MyBase.Columns("KeizokuKoyoTekiyoYoken3")
            Me.columnSangyoKyosoSpecialKojoHantei1 = MyBase.Columns("SangyoKyosoSpecialKojoHantei1")
            Me.columnTokiShokyakuSogaku = MyBase.Columns("TokiShokyakuSogaku")
            Me.columnTokiShokyakuSogakuSotogaku = MyBase.Columns("TokiShokyakuSogakuSotogaku")
            Me.columnTokuteizeigakuKojoKiteiTekiyoHantei = MyBase.Columns("TokuteizeigakuKojoKiteiTekiyoHantei")
            Me.columnKokunaisetsubiTekiyoYoken = MyBase.Columns("KokunaisetsubiTekiyoYoken")
            Me.columnSangyoKyosoSpecialKojoHantei2 = MyBase.Columns("SangyoKyosoSpecialKojoHantei2")
            Me.columnKijunShotokuKingakuBunshi = MyBase.Columns("KijunShotokuKingakuBunshi")
            Me.columnKijunShotokuKingakuBunshiKbn = MyBase.Columns("KijunShotokuKingakuBunshiKbn")
            Me.columnKijunShotokuKingakuBunbo = MyBase.Columns("KijunShotokuKingakuBunbo")
            Me.columnKijunShotokuKingakuBunboKbn = MyBase.Columns("KijunShotokuKingakuBunboKbn")
            Me.columnKijunShotokuKingaku = MyBase.Columns("KijunShotokuKingaku")
            Me.columnKijunShotokuKingakuKbn = MyBase.Columns("KijunShotokuKingakuKbn")
            Me.columnZenJigyonendoKijunShotokuKingakuKei = MyBase.Columns("ZenJigyonendoKijunShotokuKingakuKei")
            Me.columnShotokuKingakuTekiyoYoken = MyBase.Columns("ShotokuKingakuTekiyoYoken")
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
            Me.columnSonEkiGenkaShokyakuhi = MyBase.Columns("SonEkiGenkaShokyakuhi")
            Me.columnTokubetsuShokyakuJumbikinTsumitateGaku = MyBase.Columns("TokubetsuShokyakuJumbikinTsumitateGaku")
            Me.columnGenkaShokyakuhiTotal = MyBase.Columns("GenkaShokyakuhiTotal")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

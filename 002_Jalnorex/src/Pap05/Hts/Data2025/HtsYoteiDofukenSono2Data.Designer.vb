Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenSono2Row)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsYoteiDofukenSono2Row
            Get
                Return CType(Me.Rows(index),M_HtsYoteiDofukenSono2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenSono2RowChanging As M_HtsYoteiDofukenSono2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenSono2RowChanged As M_HtsYoteiDofukenSono2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenSono2RowDeleting As M_HtsYoteiDofukenSono2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenSono2RowDeleted As M_HtsYoteiDofukenSono2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsYoteiDofukenSono2Row(ByVal row As M_HtsYoteiDofukenSono2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsYoteiDofukenSono2Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal TodofukenCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal SeiriNumber As String,  _
                    ByVal JimushoNumber As String,  _
                    ByVal HojinNumber As String,  _
                    ByVal ShinokuKbn As String,  _
                    ByVal TeishutsuKenzeiName As String,  _
                    ByVal TeishutsuKenzeiNameKbn As Boolean,  _
                    ByVal EltaxChihoKokyoCode As String,  _
                    ByVal EltaxZeimuJimushoCode As String,  _
                    ByVal SheitenAddress As String,  _
                    ByVal SheitenAddressJigyosyoRendo As String,  _
                    ByVal ShitenAddressKbn As Boolean,  _
                    ByVal HontenAddress As String,  _
                    ByVal HontenAddressJigyosyoRendo As String,  _
                    ByVal HontenAddressKbn As Boolean,  _
                    ByVal NozeichiTelShigai As String,  _
                    ByVal NozeichiTelShinai As String,  _
                    ByVal NozeichiTelBango As String,  _
                    ByVal NozeichiTelKbn As Boolean,  _
                    ByVal NozeichiTelShigaiRendo As String,  _
                    ByVal NozeichiTelShinaiRendo As String,  _
                    ByVal NozeichiTelBangoRendo As String,  _
                    ByVal HojinName As String,  _
                    ByVal HojinNameKbn As Boolean,  _
                    ByVal HojinFurigana As String,  _
                    ByVal HojinFuriganaKbn As Boolean,  _
                    ByVal DaihyoshaName As String,  _
                    ByVal DaihyoshaNameKbn As Boolean,  _
                    ByVal DaihyoshaFurigana As String,  _
                    ByVal DaihyoshaFuriganaKbn As Boolean,  _
                    ByVal KeiriSekininshaName As String,  _
                    ByVal KeiriSekininshaNameKbn As Boolean,  _
                    ByVal KeiriSekininshaFurigana As String,  _
                    ByVal KeiriSekininshaFuriganaKbn As Boolean,  _
                    ByVal JigyoShumoku As String,  _
                    ByVal JigyoShumokuKbn As Boolean,  _
                    ByVal TominzeiZennenHojinwari As Decimal,  _
                    ByVal TominzeiYoteiShinkoku As Decimal,  _
                    ByVal TominzeiYoteiShinkokuKbn As Boolean,  _
                    ByVal TominzeiShuseiToukiHojinzei As Decimal,  _
                    ByVal TominzeiNoufuHojinzei As Decimal,  _
                    ByVal TominzeiKintowariTsukisu As String,  _
                    ByVal TominzeiKintowariCalc As Decimal,  _
                    ByVal TominzeiKintowariCalcKbn As Boolean,  _
                    ByVal TominzeiKintowariKingaku As Decimal,  _
                    ByVal TominzeiNoufuGaku As Decimal,  _
                    ByVal JigyoZeigaku As Decimal,  _
                    ByVal ZenTsukisu As String,  _
                    ByVal D1ShotokuWarigaku As Decimal,  _
                    ByVal D1ShotokuWarigakuKbn As Boolean,  _
                    ByVal D1FukakachiWarigaku As Decimal,  _
                    ByVal D1FukakachiWarigakuKbn As Boolean,  _
                    ByVal D1ShihonWarigaku As Decimal,  _
                    ByVal D1ShihonWarigakuKbn As Boolean,  _
                    ByVal D1ShunyuWarigaku As Decimal,  _
                    ByVal D1ShunyuWarigakuKbn As Boolean,  _
                    ByVal D3ShotokuWarigaku As Decimal,  _
                    ByVal D3ShotokuWarigakuKbn As Boolean,  _
                    ByVal D3FukakachiWarigaku As Decimal,  _
                    ByVal D3FukakachiWarigakuKbn As Boolean,  _
                    ByVal D3ShihonWarigaku As Decimal,  _
                    ByVal D3ShihonWarigakuKbn As Boolean,  _
                    ByVal D3ShunyuWarigaku As Decimal,  _
                    ByVal D3ShunyuWarigakuKbn As Boolean,  _
                    ByVal ZenJigyonendoChihozeiTokubetsu As Decimal,  _
                    ByVal Tokubetsuzeigaku As Decimal,  _
                    ByVal TokubetsuzeigakuKbn As Boolean,  _
                    ByVal YoteiShinkokuZeigaku As Decimal,  _
                    ByVal ShuseiJigyozeigaku As Decimal,  _
                    ByVal NoufuJigyozeigaku As Decimal,  _
                    ByVal ChoshuYuyoZeiGaku As Decimal,  _
                    ByVal ZennendoFrom As Date,  _
                    ByVal ZennendoTo As Date,  _
                    ByVal Bikou As String,  _
                    ByVal HtsJimushoName As String,  _
                    ByVal HtsJimushoNameKbn As Boolean,  _
                    ByVal KanyoZeirishiName As String,  _
                    ByVal KanyoZeirishiNameKbn As Boolean,  _
                    ByVal KanyoZeirishiTel As String,  _
                    ByVal KanyoZeirishiTelKbn As Boolean,  _
                    ByVal NofuTodofukenNumber As String,  _
                    ByVal NofuKozaNumber As String,  _
                    ByVal NofuKanyusha As String,  _
                    ByVal NofuShoriJiko As String,  _
                    ByVal NofuKanriNumber As String,  _
                    ByVal NofuKanriNumberKbn As Boolean,  _
                    ByVal NofudofuHojinzei As Decimal,  _
                    ByVal NofudofuHojinzeiKbn As Boolean,  _
                    ByVal NofudofuKintowari As Decimal,  _
                    ByVal NofudofuKintowariKbn As Boolean,  _
                    ByVal NofudofuEntaikin As Decimal,  _
                    ByVal NofudofuTotal As Decimal,  _
                    ByVal NofuJigyoShotokuwari As Decimal,  _
                    ByVal NofuJigyoShotokuwariKbn As Boolean,  _
                    ByVal NofuJigyoFukakatiwari As Decimal,  _
                    ByVal NofuJigyoFukakatiwariKbn As Boolean,  _
                    ByVal NofuJigyoShihonwari As Decimal,  _
                    ByVal NofuJigyoShihonwariKbn As Boolean,  _
                    ByVal NofuJigyoShunyuwari As Decimal,  _
                    ByVal NofuJigyoShunyuwariKbn As Boolean,  _
                    ByVal NofuJigyoChihohojintokubetsu As Decimal,  _
                    ByVal NofuJigyoChihohojintokubetsuKbn As Boolean,  _
                    ByVal NofuJigyoChihohojintokubetsuTotal As Decimal,  _
                    ByVal NofuJigyoEntaikin As Decimal,  _
                    ByVal NofuJigyoKashoshinkokuKasan As Decimal,  _
                    ByVal NofuJigyoFushinkokuKasan As Decimal,  _
                    ByVal NofuJigyoJukasan As Decimal,  _
                    ByVal NofuJigyoTotal As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal KazeiJimusho As String,  _
                    ByVal NofuBankName As String,  _
                    ByVal NofuShitenName As String,  _
                    ByVal NofuTorimatomeZipCode As String,  _
                    ByVal NofuTorimatome As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsYoteiDofukenSono2Row
            Dim rowM_HtsYoteiDofukenSono2Row As M_HtsYoteiDofukenSono2Row = CType(Me.NewRow,M_HtsYoteiDofukenSono2Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TodofukenCode, TodofukenName, SeiriNumber, JimushoNumber, HojinNumber, ShinokuKbn, TeishutsuKenzeiName, TeishutsuKenzeiNameKbn, EltaxChihoKokyoCode, EltaxZeimuJimushoCode, SheitenAddress, SheitenAddressJigyosyoRendo, ShitenAddressKbn, HontenAddress, HontenAddressJigyosyoRendo, HontenAddressKbn, NozeichiTelShigai, NozeichiTelShinai, NozeichiTelBango, NozeichiTelKbn, NozeichiTelShigaiRendo, NozeichiTelShinaiRendo, NozeichiTelBangoRendo, HojinName, HojinNameKbn, HojinFurigana, HojinFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, KeiriSekininshaName, KeiriSekininshaNameKbn, KeiriSekininshaFurigana, KeiriSekininshaFuriganaKbn, JigyoShumoku, JigyoShumokuKbn, TominzeiZennenHojinwari, TominzeiYoteiShinkoku, TominzeiYoteiShinkokuKbn, TominzeiShuseiToukiHojinzei, TominzeiNoufuHojinzei, TominzeiKintowariTsukisu, TominzeiKintowariCalc, TominzeiKintowariCalcKbn, TominzeiKintowariKingaku, TominzeiNoufuGaku, JigyoZeigaku, ZenTsukisu, D1ShotokuWarigaku, D1ShotokuWarigakuKbn, D1FukakachiWarigaku, D1FukakachiWarigakuKbn, D1ShihonWarigaku, D1ShihonWarigakuKbn, D1ShunyuWarigaku, D1ShunyuWarigakuKbn, D3ShotokuWarigaku, D3ShotokuWarigakuKbn, D3FukakachiWarigaku, D3FukakachiWarigakuKbn, D3ShihonWarigaku, D3ShihonWarigakuKbn, D3ShunyuWarigaku, D3ShunyuWarigakuKbn, ZenJigyonendoChihozeiTokubetsu, Tokubetsuzeigaku, TokubetsuzeigakuKbn, YoteiShinkokuZeigaku, ShuseiJigyozeigaku, NoufuJigyozeigaku, ChoshuYuyoZeiGaku, ZennendoFrom, ZennendoTo, Bikou, HtsJimushoName, HtsJimushoNameKbn, KanyoZeirishiName, KanyoZeirishiNameKbn, KanyoZeirishiTel, KanyoZeirishiTelKbn, NofuTodofukenNumber, NofuKozaNumber, NofuKanyusha, NofuShoriJiko, NofuKanriNumber, NofuKanriNumberKbn, NofudofuHojinzei, NofudofuHojinzeiKbn, NofudofuKintowari, NofudofuKintowariKbn, NofudofuEntaikin, NofudofuTotal, NofuJigyoShotokuwari, NofuJigyoShotokuwariKbn, NofuJigyoFukakatiwari, NofuJigyoFukakatiwariKbn, NofuJigyoShihonwari, NofuJigyoShihonwariKbn, NofuJigyoShunyuwari, NofuJigyoShunyuwariKbn, NofuJigyoChihohojintokubetsu, NofuJigyoChihohojintokubetsuKbn, NofuJigyoChihohojintokubetsuTotal, NofuJigyoEntaikin, NofuJigyoKashoshinkokuKasan, NofuJigyoFushinkokuKasan, NofuJigyoJukasan, NofuJigyoTotal, Total, KazeiJimusho, NofuBankName, NofuShitenName, NofuTorimatomeZipCode, NofuTorimatome, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsYoteiDofukenSono2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsYoteiDofukenSono2Row)
            Return rowM_HtsYoteiDofukenSono2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDTodofukenCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TodofukenCode As String) As M_HtsYoteiDofukenSono2Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, TodofukenCode}),M_HtsYoteiDofukenSono2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsYoteiDofukenSono2DataTable = CType(MyBase.Clone,M_HtsYoteiDofukenSono2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsYoteiDofukenSono2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnTodofukenCode = MyBase.Columns("TodofukenCode")
            Me.columnTodofukenName = MyBase.Columns("TodofukenName")
            Me.columnSeiriNumber = MyBase.Columns("SeiriNumber")
            Me.columnJimushoNumber = MyBase.Columns("JimushoNumber")
            Me.columnHojinNumber = MyBase.Columns("HojinNumber")
            Me.columnShinokuKbn = MyBase.Columns("ShinokuKbn")
            Me.columnTeishutsuKenzeiName = MyBase.Columns("TeishutsuKenzeiName")
            Me.columnTeishutsuKenzeiNameKbn = MyBase.Columns("TeishutsuKenzeiNameKbn")
            Me.columnEltaxChihoKokyoCode = MyBase.Columns("EltaxChihoKokyoCode")
            Me.columnEltaxZeimuJimushoCode = MyBase.Columns("EltaxZeimuJimushoCode")
            Me.columnSheitenAddress = MyBase.Columns("SheitenAddress")
            Me.columnSheitenAddressJigyosyoRendo = MyBase.Columns("SheitenAddressJigyosyoRendo")
            Me.columnShitenAddressKbn = MyBase.Columns("ShitenAddressKbn")
            Me.columnHontenAddress = MyBase.Columns("HontenAddress")
            Me.columnHontenAddressJigyosyoRendo = MyBase.Columns("HontenAddressJigyosyoRendo")
            Me.columnHontenAddressKbn = MyBase.Columns("HontenAddressKbn")
            Me.columnNozeichiTelShigai = MyBase.Columns("NozeichiTelShigai")
            Me.columnNozeichiTelShinai = MyBase.Columns("NozeichiTelShinai")
            Me.columnNozeichiTelBango = MyBase.Columns("NozeichiTelBango")
            Me.columnNozeichiTelKbn = MyBase.Columns("NozeichiTelKbn")
            Me.columnNozeichiTelShigaiRendo = MyBase.Columns("NozeichiTelShigaiRendo")
            Me.columnNozeichiTelShinaiRendo = MyBase.Columns("NozeichiTelShinaiRendo")
            Me.columnNozeichiTelBangoRendo = MyBase.Columns("NozeichiTelBangoRendo")
            Me.columnHojinName = MyBase.Columns("HojinName")
            Me.columnHojinNameKbn = MyBase.Columns("HojinNameKbn")
            Me.columnHojinFurigana = MyBase.Columns("HojinFurigana")
            Me.columnHojinFuriganaKbn = MyBase.Columns("HojinFuriganaKbn")
            Me.columnDaihyoshaName = MyBase.Columns("DaihyoshaName")
            Me.columnDaihyoshaNameKbn = MyBase.Columns("DaihyoshaNameKbn")
            Me.columnDaihyoshaFurigana = MyBase.Columns("DaihyoshaFurigana")
            Me.columnDaihyoshaFuriganaKbn = MyBase.Columns("DaihyoshaFuriganaKbn")
            Me.columnKeiriSekininshaName = MyBase.Columns("KeiriSekininshaName")
            Me.columnKeiriSekininshaNameKbn = MyBase.Columns("KeiriSekininshaNameKbn")
            Me.columnKeiriSekininshaFurigana = MyBase.Columns("KeiriSekininshaFurigana")
            Me.columnKeiriSekininshaFuriganaKbn = MyBase.Columns("KeiriSekininshaFuriganaKbn")
            Me.columnJigyoShumoku = MyBase.Columns("JigyoShumoku")
            Me.columnJigyoShumokuKbn = MyBase.Columns("JigyoShumokuKbn")
            Me.columnTominzeiZennenHojinwari = MyBase.Columns("TominzeiZennenHojinwari")
            Me.columnTominzeiYoteiShinkoku = MyBase.Columns("TominzeiYoteiShinkoku")
            Me.columnTominzeiYoteiShinkokuKbn = MyBase.Columns("TominzeiYoteiShinkokuKbn")
            Me.columnTominzeiShuseiToukiHojinzei = MyBase.Columns("TominzeiShuseiToukiHojinzei")
            Me.columnTominzeiNoufuHojinzei = MyBase.Columns("TominzeiNoufuHojinzei")
            Me.columnTominzeiKintowariTsukisu = MyBase.Columns("TominzeiKintowariTsukisu")
            Me.columnTominzeiKintowariCalc = MyBase.Columns("TominzeiKintowariCalc")
            Me.columnTominzeiKintowariCalcKbn = MyBase.Columns("TominzeiKintowariCalcKbn")
            Me.columnTominzeiKintowariKingaku = MyBase.Columns("TominzeiKintowariKingaku")
            Me.columnTominzeiNoufuGaku = MyBase.Columns("TominzeiNoufuGaku")
            Me.columnJigyoZeigaku = MyBase.Columns("JigyoZeigaku")
            Me.columnZenTsukisu = MyBase.Columns("ZenTsukisu")
            Me.columnD1ShotokuWarigaku = MyBase.Columns("D1ShotokuWarigaku")
            Me.columnD1ShotokuWarigakuKbn = MyBase.Columns("D1ShotokuWarigakuKbn")
            Me.columnD1FukakachiWarigaku = MyBase.Columns("D1FukakachiWarigaku")
            Me.columnD1FukakachiWarigakuKbn = MyBase.Columns("D1FukakachiWarigakuKbn")
            Me.columnD1ShihonWarigaku = MyBase.Columns("D1ShihonWarigaku")
            Me.columnD1ShihonWarigakuKbn = MyBase.Columns("D1ShihonWarigakuKbn")
            Me.columnD1ShunyuWarigaku = MyBase.Columns("D1ShunyuWarigaku")
            Me.columnD1ShunyuWarigakuKbn = MyBase.Columns("D1ShunyuWarigakuKbn")
            Me.columnD3ShotokuWarigaku = MyBase.Columns("D3ShotokuWarigaku")
            Me.columnD3ShotokuWarigakuKbn = MyBase.Columns("D3ShotokuWarigakuKbn")
            Me.columnD3FukakachiWarigaku = MyBase.Columns("D3FukakachiWarigaku")
            Me.columnD3FukakachiWarigakuKbn = MyBase.Columns("D3FukakachiWarigakuKbn")
            Me.columnD3ShihonWarigaku = MyBase.Columns("D3ShihonWarigaku")
            Me.columnD3ShihonWarigakuKbn = MyBase.Columns("D3ShihonWarigakuKbn")
            Me.columnD3ShunyuWarigaku = MyBase.Columns("D3ShunyuWarigaku")
            Me.columnD3ShunyuWarigakuKbn = MyBase.Columns("D3ShunyuWarigakuKbn")
            Me.columnZenJigyonendoChihozeiTokubetsu = MyBase.Columns("ZenJigyonendoChihozeiTokubetsu")
            Me.columnTokubetsuzeigaku = MyBase.Columns("Tokubetsuzeigaku")
            Me.columnTokubetsuzeigakuKbn = MyBase.Columns("TokubetsuzeigakuKbn")
            Me.columnYoteiShinkokuZeigaku = MyBase.Columns("YoteiShinkokuZeigaku")
            Me.columnShuseiJigyozeigaku = MyBase.Columns("ShuseiJigyozeigaku")
            Me.columnNoufuJigyozeigaku = MyBase.Columns("NoufuJigyozeigaku")
            Me.columnChoshuYuyoZeiGaku = MyBase.Columns("ChoshuYuyoZeiGaku")
            Me.columnZennendoFrom = MyBase.Columns("ZennendoFrom")
            Me.columnZennendoTo = MyBase.Columns("ZennendoTo")
            Me.columnBikou = MyBase.Columns("Bikou")
            Me.columnHtsJimushoName = MyBase.Columns("HtsJimushoName")
            Me.columnHtsJimushoNameKbn = MyBase.Columns("HtsJimushoNameKbn")
            Me.columnKanyoZeirishiName = MyBase.Columns("KanyoZeirishiName")
            Me.columnKanyoZeirishiNameKbn = MyBase.Columns("KanyoZeirishiNameKbn")
            Me.columnKanyoZeirishiTel = MyBase.Columns("KanyoZeirishiTel")
            Me.columnKanyoZeirishiTelKbn = MyBase.Columns("KanyoZeirishiTelKbn")
            Me.columnNofuTodofukenNumber = MyBase.Columns("NofuTodofukenNumber")
            Me.columnNofuKozaNumber = MyBase.Columns("NofuKozaNumber")
            Me.columnNofuKanyusha = MyBase.Columns("NofuKanyusha")
            Me.columnNofuShoriJiko = MyBase.Columns("NofuShoriJiko")
            Me.columnNofuKanriNumber = MyBase.Columns("NofuKanriNumber")
            Me.columnNofuKanriNumberKbn = MyBase.Columns("NofuKanriNumberKbn")
            Me.columnNofudofuHojinzei = MyBase.Columns("NofudofuHojinzei")
            Me.columnNofudofuHojinzeiKbn = MyBase.Columns("NofudofuHojinzeiKbn")
            Me.columnNofudofuKintowari = MyBase.Columns("NofudofuKintowari")
            Me.columnNofudofuKintowariKbn = MyBase.Columns("NofudofuKintowariKbn")
            Me.columnNofudofuEntaikin = MyBase.Columns("NofudofuEntaikin")
            Me.columnNofudofuTotal = MyBase.Columns("NofudofuTotal")
            Me.columnNofuJigyoShotokuwari = MyBase.Columns("NofuJigyoShotokuwari")
            Me.columnNofuJigyoShotokuwariKbn = MyBase.Columns("NofuJigyoShotokuwariKbn")
            Me.columnNofuJigyoFukakatiwari = MyBase.Columns("NofuJigyoFukakatiwari")
            Me.columnNofuJigyoFukakatiwariKbn = MyBase.Columns("NofuJigyoFukakatiwariKbn")
            Me.columnNofuJigyoShihonwari = MyBase.Columns("NofuJigyoShihonwari")
            Me.columnNofuJigyoShihonwariKbn = MyBase.Columns("NofuJigyoShihonwariKbn")
            Me.columnNofuJigyoShunyuwari = MyBase.Columns("NofuJigyoShunyuwari")
            Me.columnNofuJigyoShunyuwariKbn = MyBase.Columns("NofuJigyoShunyuwariKbn")
            Me.columnNofuJigyoChihohojintokubetsu = MyBase.Columns("NofuJigyoChihohojintokubetsu")
            Me.columnNofuJigyoChihohojintokubetsuKbn = MyBase.Columns("NofuJigyoChihohojintokubetsuKbn")
            Me.columnNofuJigyoChihohojintokubetsuTotal = MyBase.Columns("NofuJigyoChihohojintokubetsuTotal")
            Me.columnNofuJigyoEntaikin = MyBase.Columns("NofuJigyoEntaikin")
            Me.columnNofuJigyoKashoshinkokuKasan = MyBase.Columns("NofuJigyoKashoshinkokuKasan")
            Me.columnNofuJigyoFushinkokuKasan = MyBase.Columns("NofuJigyoFushinkokuKasan")
            Me.columnNofuJigyoJukasan = MyBase.Columns("NofuJigyoJukasan")
            Me.columnNofuJigyoTotal = MyBase.Columns("NofuJigyoTotal")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnKazeiJimusho = MyBase.Columns("KazeiJimusho")
            Me.columnNofuBankName = MyBase.Columns("NofuBankName")
            Me.columnNofuShitenName = MyBase.Columns("NofuShitenName")
            Me.columnNofuTorimatomeZipCode = MyBase.Columns("NofuTorimatomeZipCode")
            Me.columnNofuTorimatome = MyBase.Columns("NofuTorimatome")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

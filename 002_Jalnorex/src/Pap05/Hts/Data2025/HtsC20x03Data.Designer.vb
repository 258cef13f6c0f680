Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC20x03Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShikuchosonCode As Global.System.Data.DataColumn
        
        Private columnTodofukenName As Global.System.Data.DataColumn
        
        Private columnShichosonName As Global.System.Data.DataColumn
        
        Private columnSeiriNumber As Global.System.Data.DataColumn
        
        Private columnJimushoCode As Global.System.Data.DataColumn
        
        Private columnHojinNumber As Global.System.Data.DataColumn
        
        Private columnShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnTeishutsusakiName As Global.System.Data.DataColumn
        
        Private columnTeishutsusakiNameKbn As Global.System.Data.DataColumn
        
        Private columnEltaxChihoKokyoCode As Global.System.Data.DataColumn
        
        Private columnEltaxZeimuJimushoCode As Global.System.Data.DataColumn
        
        Private columnShitenAddress As Global.System.Data.DataColumn
        
        Private columnShitenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnShitenAddressKbn As Global.System.Data.DataColumn
        
        Private columnHontenAddress As Global.System.Data.DataColumn
        
        Private columnHontenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnHontenAddressKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShigai As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShinai As Global.System.Data.DataColumn
        
        Private columnNozeichiTelBango As Global.System.Data.DataColumn
        
        Private columnNozeichiTelKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShigaiRendo As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShinaiRendo As Global.System.Data.DataColumn
        
        Private columnNozeichiTelBangoRendo As Global.System.Data.DataColumn
        
        Private columnHojinName As Global.System.Data.DataColumn
        
        Private columnHojinNameKbn As Global.System.Data.DataColumn
        
        Private columnHojinFurigana As Global.System.Data.DataColumn
        
        Private columnHojinFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFurigana As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaName As Global.System.Data.DataColumn
        
        Private columnDaihyoshaNameKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaName As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaNameKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaFurigana As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnJigyoShumoku As Global.System.Data.DataColumn
        
        Private columnJigyoShumokuKbn As Global.System.Data.DataColumn
        
        Private columnZennenHojinWarigaku As Global.System.Data.DataColumn
        
        Private columnZenTsukisu As Global.System.Data.DataColumn
        
        Private columnYoteiShinkokuZeigaku As Global.System.Data.DataColumn
        
        Private columnYoteiShinkokuZeigakuKbn As Global.System.Data.DataColumn
        
        Private columnShuseiShinkokuHojinzeiGaku As Global.System.Data.DataColumn
        
        Private columnHojinzeiGaku As Global.System.Data.DataColumn
        
        Private columnKintoWarigakuJimushoTsukisu As Global.System.Data.DataColumn
        
        Private columnKintoWarigakuKingaku As Global.System.Data.DataColumn
        
        Private columnKintoWarigakuKingakuKbn As Global.System.Data.DataColumn
        
        Private columnKintoWarigakuKingakuTekiyou As Global.System.Data.DataColumn
        
        Private columnShichousonminzei As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoName1 As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoName1JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoName1Kbn As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoAddress1 As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoAddress1JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoAddress1Kbn As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoJugyoin1 As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoName2 As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoName2JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoName2Kbn As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoAddress2 As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoAddress2JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoAddress2Kbn As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoJugyoin2 As Global.System.Data.DataColumn
        
        Private columnJimushoJigyoushoJugyoinTotal As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiGakuKakko As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinWarigaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiShichosonTokuteiKifuKojo As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiGaikokuKojo As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiKasouKeiriKojo As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiSozeiJouyaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiNoufuHojinzei As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiNoufuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiShitoHitokukin As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiSashihikiHojinzei As Global.System.Data.DataColumn
        
        Private columnZennenFrom As Global.System.Data.DataColumn
        
        Private columnZennenTo As Global.System.Data.DataColumn
        
        Private columnChoushuYuyogaku As Global.System.Data.DataColumn
        
        Private columnHtsJimushoName As Global.System.Data.DataColumn
        
        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiName As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTelKbn As Global.System.Data.DataColumn
        
        Private columnNofuKozaNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanyusya As Global.System.Data.DataColumn
        
        Private columnNofuShoriJiko As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofuHojinzei As Global.System.Data.DataColumn
        
        Private columnNofuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnNofuKintowari As Global.System.Data.DataColumn
        
        Private columnNofuKintowariKbn As Global.System.Data.DataColumn
        
        Private columnNofuChienkin As Global.System.Data.DataColumn
        
        Private columnNofuMei As Global.System.Data.DataColumn
        
        Private columnNofuKoban As Global.System.Data.DataColumn
        
        Private columnNofuKingaku As Global.System.Data.DataColumn
        
        Private columnNofuTotal As Global.System.Data.DataColumn
        
        Private columnNofuBankName As Global.System.Data.DataColumn
        
        Private columnNofuShitenName As Global.System.Data.DataColumn
        
        Private columnNofuTorimatomeZipCode As Global.System.Data.DataColumn
        
        Private columnNofuTorimatome As Global.System.Data.DataColumn
        
        Private columnNofuShikuchosonCode As Global.System.Data.DataColumn
        
        Private columnNofuShikuchosonCodeKbn As Global.System.Data.DataColumn
        
        Private columnNofuShichosonName As Global.System.Data.DataColumn
        
        Private columnNofuShichosonNameKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC20x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShikuchosonCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal ShichosonName As String,  _
                    ByVal SeiriNumber As String,  _
                    ByVal JimushoCode As String,  _
                    ByVal HojinNumber As String,  _
                    ByVal ShinkokuKbn As String,  _
                    ByVal TeishutsusakiName As String,  _
                    ByVal TeishutsusakiNameKbn As Boolean,  _
                    ByVal EltaxChihoKokyoCode As String,  _
                    ByVal EltaxZeimuJimushoCode As String,  _
                    ByVal ShitenAddress As String,  _
                    ByVal ShitenAddressJigyosyoRendo As String,  _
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
                    ByVal DaihyoshaFurigana As String,  _
                    ByVal DaihyoshaFuriganaKbn As Boolean,  _
                    ByVal DaihyoshaName As String,  _
                    ByVal DaihyoshaNameKbn As Boolean,  _
                    ByVal KeiriSekininshaName As String,  _
                    ByVal KeiriSekininshaNameKbn As Boolean,  _
                    ByVal KeiriSekininshaFurigana As String,  _
                    ByVal KeiriSekininshaFuriganaKbn As Boolean,  _
                    ByVal JigyoShumoku As String,  _
                    ByVal JigyoShumokuKbn As Boolean,  _
                    ByVal ZennenHojinWarigaku As Decimal,  _
                    ByVal ZenTsukisu As String,  _
                    ByVal YoteiShinkokuZeigaku As Decimal,  _
                    ByVal YoteiShinkokuZeigakuKbn As Boolean,  _
                    ByVal ShuseiShinkokuHojinzeiGaku As Decimal,  _
                    ByVal HojinzeiGaku As Decimal,  _
                    ByVal KintoWarigakuJimushoTsukisu As Integer,  _
                    ByVal KintoWarigakuKingaku As Decimal,  _
                    ByVal KintoWarigakuKingakuKbn As Boolean,  _
                    ByVal KintoWarigakuKingakuTekiyou As Decimal,  _
                    ByVal Shichousonminzei As Decimal,  _
                    ByVal JimushoJigyoushoName1 As String,  _
                    ByVal JimushoJigyoushoName1JigyosyoRendo As String,  _
                    ByVal JimushoJigyoushoName1Kbn As Boolean,  _
                    ByVal JimushoJigyoushoAddress1 As String,  _
                    ByVal JimushoJigyoushoAddress1JigyosyoRendo As String,  _
                    ByVal JimushoJigyoushoAddress1Kbn As Boolean,  _
                    ByVal JimushoJigyoushoJugyoin1 As Decimal,  _
                    ByVal JimushoJigyoushoName2 As String,  _
                    ByVal JimushoJigyoushoName2JigyosyoRendo As String,  _
                    ByVal JimushoJigyoushoName2Kbn As Boolean,  _
                    ByVal JimushoJigyoushoAddress2 As String,  _
                    ByVal JimushoJigyoushoAddress2JigyosyoRendo As String,  _
                    ByVal JimushoJigyoushoAddress2Kbn As Boolean,  _
                    ByVal JimushoJigyoushoJugyoin2 As Decimal,  _
                    ByVal JimushoJigyoushoJugyoinTotal As Decimal,  _
                    ByVal ZennenMeisaiHojinzeiGaku As Decimal,  _
                    ByVal ZennenMeisaiHojinzeiGakuKakko As Decimal,  _
                    ByVal ZennenMeisaiHojinWarigaku As Decimal,  _
                    ByVal ZennenMeisaiShichosonTokuteiKifuKojo As Decimal,  _
                    ByVal ZennenMeisaiForeignShotokuKojoGaku As Decimal,  _
                    ByVal ZennenMeisaiGaikokuKojo As Decimal,  _
                    ByVal ZennenMeisaiKasouKeiriKojo As Decimal,  _
                    ByVal ZennenMeisaiSozeiJouyaku As Decimal,  _
                    ByVal ZennenMeisaiNoufuHojinzei As Decimal,  _
                    ByVal ZennenMeisaiNoufuHojinzeiKbn As Boolean,  _
                    ByVal ZennenMeisaiShitoHitokukin As Decimal,  _
                    ByVal ZennenMeisaiSashihikiHojinzei As Decimal,  _
                    ByVal ZennenFrom As Date,  _
                    ByVal ZennenTo As Date,  _
                    ByVal ChoushuYuyogaku As Decimal,  _
                    ByVal HtsJimushoName As String,  _
                    ByVal HtsJimushoNameKbn As Boolean,  _
                    ByVal KanyoZeirishiName As String,  _
                    ByVal KanyoZeirishiNameKbn As Boolean,  _
                    ByVal KanyoZeirishiTel As String,  _
                    ByVal KanyoZeirishiTelKbn As Boolean,  _
                    ByVal NofuKozaNumber As String,  _
                    ByVal NofuKanyusya As String,  _
                    ByVal NofuShoriJiko As String,  _
                    ByVal NofuKanriNumber As String,  _
                    ByVal NofuKanriNumberKbn As Boolean,  _
                    ByVal NofuHojinzei As Decimal,  _
                    ByVal NofuHojinzeiKbn As Boolean,  _
                    ByVal NofuKintowari As Decimal,  _
                    ByVal NofuKintowariKbn As Boolean,  _
                    ByVal NofuChienkin As Decimal,  _
                    ByVal NofuMei As String,  _
                    ByVal NofuKoban As String,  _
                    ByVal NofuKingaku As Decimal,  _
                    ByVal NofuTotal As Decimal,  _
                    ByVal NofuBankName As String,  _
                    ByVal NofuShitenName As String,  _
                    ByVal NofuTorimatomeZipCode As String,  _
                    ByVal NofuTorimatome As String,  _
                    ByVal NofuShikuchosonCode As String,  _
                    ByVal NofuShikuchosonCodeKbn As Boolean,  _
                    ByVal NofuShichosonName As String,  _
                    ByVal NofuShichosonNameKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC20x03Row
            Dim rowM_HtsC20x03Row As M_HtsC20x03Row = CType(Me.NewRow,M_HtsC20x03Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShikuchosonCode, TodofukenName, ShichosonName, SeiriNumber, JimushoCode, HojinNumber, ShinkokuKbn, TeishutsusakiName, TeishutsusakiNameKbn, EltaxChihoKokyoCode, EltaxZeimuJimushoCode, ShitenAddress, ShitenAddressJigyosyoRendo, ShitenAddressKbn, HontenAddress, HontenAddressJigyosyoRendo, HontenAddressKbn, NozeichiTelShigai, NozeichiTelShinai, NozeichiTelBango, NozeichiTelKbn, NozeichiTelShigaiRendo, NozeichiTelShinaiRendo, NozeichiTelBangoRendo, HojinName, HojinNameKbn, HojinFurigana, HojinFuriganaKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, KeiriSekininshaName, KeiriSekininshaNameKbn, KeiriSekininshaFurigana, KeiriSekininshaFuriganaKbn, JigyoShumoku, JigyoShumokuKbn, ZennenHojinWarigaku, ZenTsukisu, YoteiShinkokuZeigaku, YoteiShinkokuZeigakuKbn, ShuseiShinkokuHojinzeiGaku, HojinzeiGaku, KintoWarigakuJimushoTsukisu, KintoWarigakuKingaku, KintoWarigakuKingakuKbn, KintoWarigakuKingakuTekiyou, Shichousonminzei, JimushoJigyoushoName1, JimushoJigyoushoName1JigyosyoRendo, JimushoJigyoushoName1Kbn, JimushoJigyoushoAddress1, JimushoJigyoushoAddress1JigyosyoRendo, JimushoJigyoushoAddress1Kbn, JimushoJigyoushoJugyoin1, JimushoJigyoushoName2, JimushoJigyoushoName2JigyosyoRendo, JimushoJigyoushoName2Kbn, JimushoJigyoushoAddress2, JimushoJigyoushoAddress2JigyosyoRendo, JimushoJigyoushoAddress2Kbn, JimushoJigyoushoJugyoin2, JimushoJigyoushoJugyoinTotal, ZennenMeisaiHojinzeiGaku, ZennenMeisaiHojinzeiGakuKakko, ZennenMeisaiHojinWarigaku, ZennenMeisaiShichosonTokuteiKifuKojo, ZennenMeisaiForeignShotokuKojoGaku, ZennenMeisaiGaikokuKojo, ZennenMeisaiKasouKeiriKojo, ZennenMeisaiSozeiJouyaku, ZennenMeisaiNoufuHojinzei, ZennenMeisaiNoufuHojinzeiKbn, ZennenMeisaiShitoHitokukin, ZennenMeisaiSashihikiHojinzei, ZennenFrom, ZennenTo, ChoushuYuyogaku, HtsJimushoName, HtsJimushoNameKbn, KanyoZeirishiName, KanyoZeirishiNameKbn, KanyoZeirishiTel, KanyoZeirishiTelKbn, NofuKozaNumber, NofuKanyusya, NofuShoriJiko, NofuKanriNumber, NofuKanriNumberKbn, NofuHojinzei, NofuHojinzeiKbn, NofuKintowari, NofuKintowariKbn, NofuChienkin, NofuMei, NofuKoban, NofuKingaku, NofuTotal, NofuBankName, NofuShitenName, NofuTorimatomeZipCode, NofuTorimatome, NofuShikuchosonCode, NofuShikuchosonCodeKbn, NofuShichosonName, NofuShichosonNameKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC20x03Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC20x03Row)
            Return rowM_HtsC20x03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDShikuchosonCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ShikuchosonCode As String) As M_HtsC20x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, ShikuchosonCode}),M_HtsC20x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC20x03DataTable = CType(MyBase.Clone,M_HtsC20x03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC20x03DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShikuchosonCode = MyBase.Columns("ShikuchosonCode")
            Me.columnTodofukenName = MyBase.Columns("TodofukenName")
            Me.columnShichosonName = MyBase.Columns("ShichosonName")
            Me.columnSeiriNumber = MyBase.Columns("SeiriNumber")
            Me.columnJimushoCode = MyBase.Columns("JimushoCode")
            Me.columnHojinNumber = MyBase.Columns("HojinNumber")
            Me.columnShinkokuKbn = MyBase.Columns("ShinkokuKbn")
            Me.columnTeishutsusakiName = MyBase.Columns("TeishutsusakiName")
            Me.columnTeishutsusakiNameKbn = MyBase.Columns("TeishutsusakiNameKbn")
            Me.columnEltaxChihoKokyoCode = MyBase.Columns("EltaxChihoKokyoCode")
            Me.columnEltaxZeimuJimushoCode = MyBase.Columns("EltaxZeimuJimushoCode")
            Me.columnShitenAddress = MyBase.Columns("ShitenAddress")
            Me.columnShitenAddressJigyosyoRendo = MyBase.Columns("ShitenAddressJigyosyoRendo")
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
            Me.columnDaihyoshaFurigana = MyBase.Columns("DaihyoshaFurigana")
            Me.columnDaihyoshaFuriganaKbn = MyBase.Columns("DaihyoshaFuriganaKbn")
            Me.columnDaihyoshaName = MyBase.Columns("DaihyoshaName")
            Me.columnDaihyoshaNameKbn = MyBase.Columns("DaihyoshaNameKbn")
            Me.columnKeiriSekininshaName = MyBase.Columns("KeiriSekininshaName")
            Me.columnKeiriSekininshaNameKbn = MyBase.Columns("KeiriSekininshaNameKbn")
            Me.columnKeiriSekininshaFurigana = MyBase.Columns("KeiriSekininshaFurigana")
            Me.columnKeiriSekininshaFuriganaKbn = MyBase.Columns("KeiriSekininshaFuriganaKbn")
            Me.columnJigyoShumoku = MyBase.Columns("JigyoShumoku")
            Me.columnJigyoShumokuKbn = MyBase.Columns("JigyoShumokuKbn")
            Me.columnZennenHojinWarigaku = MyBase.Columns("ZennenHojinWarigaku")
            Me.columnZenTsukisu = MyBase.Columns("ZenTsukisu")
            Me.columnYoteiShinkokuZeigaku = MyBase.Columns("YoteiShinkokuZeigaku")
            Me.columnYoteiShinkokuZeigakuKbn = MyBase.Columns("YoteiShinkokuZeigakuKbn")
            Me.columnShuseiShinkokuHojinzeiGaku = MyBase.Columns("ShuseiShinkokuHojinzeiGaku")
            Me.columnHojinzeiGaku = MyBase.Columns("HojinzeiGaku")
            Me.columnKintoWarigakuJimushoTsukisu = MyBase.Columns("KintoWarigakuJimushoTsukisu")
            Me.columnKintoWarigakuKingaku = MyBase.Columns("KintoWarigakuKingaku")
            Me.columnKintoWarigakuKingakuKbn = MyBase.Columns("KintoWarigakuKingakuKbn")
            Me.columnKintoWarigakuKingakuTekiyou = MyBase.Columns("KintoWarigakuKingakuTekiyou")
            Me.columnShichousonminzei = MyBase.Columns("Shichousonminzei")
            Me.columnJimushoJigyoushoName1 = MyBase.Columns("JimushoJigyoushoName1")
            Me.columnJimushoJigyoushoName1JigyosyoRendo = MyBase.Columns("JimushoJigyoushoName1JigyosyoRendo")
            Me.columnJimushoJigyoushoName1Kbn = MyBase.Columns("JimushoJigyoushoName1Kbn")
            Me.columnJimushoJigyoushoAddress1 = MyBase.Columns("JimushoJigyoushoAddress1")
            Me.columnJimushoJigyoushoAddress1JigyosyoRendo = MyBase.Columns("JimushoJigyoushoAddress1JigyosyoRendo")
            Me.columnJimushoJigyoushoAddress1Kbn = MyBase.Columns("JimushoJigyoushoAddress1Kbn")
            Me.columnJimushoJigyoushoJugyoin1 = MyBase.Columns("JimushoJigyoushoJugyoin1")
            Me.columnJimushoJigyoushoName2 = MyBase.Columns("JimushoJigyoushoName2")
            Me.columnJimushoJigyoushoName2JigyosyoRendo = MyBase.Columns("JimushoJigyoushoName2JigyosyoRendo")
            Me.columnJimushoJigyoushoName2Kbn = MyBase.Columns("JimushoJigyoushoName2Kbn")
            Me.columnJimushoJigyoushoAddress2 = MyBase.Columns("JimushoJigyoushoAddress2")
            Me.columnJimushoJigyoushoAddress2JigyosyoRendo = MyBase.Columns("JimushoJigyoushoAddress2JigyosyoRendo")
            Me.columnJimushoJigyoushoAddress2Kbn = MyBase.Columns("JimushoJigyoushoAddress2Kbn")
            Me.columnJimushoJigyoushoJugyoin2 = MyBase.Columns("JimushoJigyoushoJugyoin2")
            Me.columnJimushoJigyoushoJugyoinTotal = MyBase.Columns("JimushoJigyoushoJugyoinTotal")
            Me.columnZennenMeisaiHojinzeiGaku = MyBase.Columns("ZennenMeisaiHojinzeiGaku")
            Me.columnZennenMeisaiHojinzeiGakuKakko = MyBase.Columns("ZennenMeisaiHojinzeiGakuKakko")
            Me.columnZennenMeisaiHojinWarigaku = MyBase.Columns("ZennenMeisaiHojinWarigaku")
            Me.columnZennenMeisaiShichosonTokuteiKifuKojo = MyBase.Columns("ZennenMeisaiShichosonTokuteiKifuKojo")
            Me.columnZennenMeisaiForeignShotokuKojoGaku = MyBase.Columns("ZennenMeisaiForeignShotokuKojoGaku")
            Me.columnZennenMeisaiGaikokuKojo = MyBase.Columns("ZennenMeisaiGaikokuKojo")
            Me.columnZennenMeisaiKasouKeiriKojo = MyBase.Columns("ZennenMeisaiKasouKeiriKojo")
            Me.columnZennenMeisaiSozeiJouyaku = MyBase.Columns("ZennenMeisaiSozeiJouyaku")
            Me.columnZennenMeisaiNoufuHojinzei = MyBase.Columns("ZennenMeisaiNoufuHojinzei")
            Me.columnZennenMeisaiNoufuHojinzeiKbn = MyBase.Columns("ZennenMeisaiNoufuHojinzeiKbn")
            Me.columnZennenMeisaiShitoHitokukin = MyBase.Columns("ZennenMeisaiShitoHitokukin")
            Me.columnZennenMeisaiSashihikiHojinzei = MyBase.Columns("ZennenMeisaiSashihikiHojinzei")
            Me.columnZennenFrom = MyBase.Columns("ZennenFrom")
            Me.columnZennenTo = MyBase.Columns("ZennenTo")
            Me.columnChoushuYuyogaku = MyBase.Columns("ChoushuYuyogaku")
            Me.columnHtsJimushoName = MyBase.Columns("HtsJimushoName")
            Me.columnHtsJimushoNameKbn = MyBase.Columns("HtsJimushoNameKbn")
            Me.columnKanyoZeirishiName = MyBase.Columns("KanyoZeirishiName")
            Me.columnKanyoZeirishiNameKbn = MyBase.Columns("KanyoZeirishiNameKbn")
            Me.columnKanyoZeirishiTel = MyBase.Columns("KanyoZeirishiTel")
            Me.columnKanyoZeirishiTelKbn = MyBase.Columns("KanyoZeirishiTelKbn")
            Me.columnNofuKozaNumber = MyBase.Columns("NofuKozaNumber")
            Me.columnNofuKanyusya = MyBase.Columns("NofuKanyusya")
            Me.columnNofuShoriJiko = MyBase.Columns("NofuShoriJiko")
            Me.columnNofuKanriNumber = MyBase.Columns("NofuKanriNumber")
            Me.columnNofuKanriNumberKbn = MyBase.Columns("NofuKanriNumberKbn")
            Me.columnNofuHojinzei = MyBase.Columns("NofuHojinzei")
            Me.columnNofuHojinzeiKbn = MyBase.Columns("NofuHojinzeiKbn")
            Me.columnNofuKintowari = MyBase.Columns("NofuKintowari")
            Me.columnNofuKintowariKbn = MyBase.Columns("NofuKintowariKbn")
            Me.columnNofuChienkin = MyBase.Columns("NofuChienkin")
            Me.columnNofuMei = MyBase.Columns("NofuMei")
            Me.columnNofuKoban = MyBase.Columns("NofuKoban")
            Me.columnNofuKingaku = MyBase.Columns("NofuKingaku")
            Me.columnNofuTotal = MyBase.Columns("NofuTotal")
            Me.columnNofuBankName = MyBase.Columns("NofuBankName")
            Me.columnNofuShitenName = MyBase.Columns("NofuShitenName")
            Me.columnNofuTorimatomeZipCode = MyBase.Columns("NofuTorimatomeZipCode")
            Me.columnNofuTorimatome = MyBase.Columns("NofuTorimatome")
            Me.columnNofuShikuchosonCode = MyBase.Columns("NofuShikuchosonCode")
            Me.columnNofuShikuchosonCodeKbn = MyBase.Columns("NofuShikuchosonCodeKbn")
            Me.columnNofuShichosonName = MyBase.Columns("NofuShichosonName")
            Me.columnNofuShichosonNameKbn = MyBase.Columns("NofuShichosonNameKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

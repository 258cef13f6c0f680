Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC20x03Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnShikuchosonCode = New Global.System.Data.DataColumn("ShikuchosonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikuchosonCode)
            Me.columnTodofukenName = New Global.System.Data.DataColumn("TodofukenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenName)
            Me.columnShichosonName = New Global.System.Data.DataColumn("ShichosonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShichosonName)
            Me.columnSeiriNumber = New Global.System.Data.DataColumn("SeiriNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeiriNumber)
            Me.columnJimushoCode = New Global.System.Data.DataColumn("JimushoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoCode)
            Me.columnHojinNumber = New Global.System.Data.DataColumn("HojinNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinNumber)
            Me.columnShinkokuKbn = New Global.System.Data.DataColumn("ShinkokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokuKbn)
            Me.columnTeishutsusakiName = New Global.System.Data.DataColumn("TeishutsusakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsusakiName)
            Me.columnTeishutsusakiNameKbn = New Global.System.Data.DataColumn("TeishutsusakiNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsusakiNameKbn)
            Me.columnEltaxChihoKokyoCode = New Global.System.Data.DataColumn("EltaxChihoKokyoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEltaxChihoKokyoCode)
            Me.columnEltaxZeimuJimushoCode = New Global.System.Data.DataColumn("EltaxZeimuJimushoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEltaxZeimuJimushoCode)
            Me.columnShitenAddress = New Global.System.Data.DataColumn("ShitenAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenAddress)
            Me.columnShitenAddressJigyosyoRendo = New Global.System.Data.DataColumn("ShitenAddressJigyosyoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenAddressJigyosyoRendo)
            Me.columnShitenAddressKbn = New Global.System.Data.DataColumn("ShitenAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenAddressKbn)
            Me.columnHontenAddress = New Global.System.Data.DataColumn("HontenAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHontenAddress)
            Me.columnHontenAddressJigyosyoRendo = New Global.System.Data.DataColumn("HontenAddressJigyosyoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHontenAddressJigyosyoRendo)
            Me.columnHontenAddressKbn = New Global.System.Data.DataColumn("HontenAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHontenAddressKbn)
            Me.columnNozeichiTelShigai = New Global.System.Data.DataColumn("NozeichiTelShigai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelShigai)
            Me.columnNozeichiTelShinai = New Global.System.Data.DataColumn("NozeichiTelShinai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelShinai)
            Me.columnNozeichiTelBango = New Global.System.Data.DataColumn("NozeichiTelBango", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelBango)
            Me.columnNozeichiTelKbn = New Global.System.Data.DataColumn("NozeichiTelKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelKbn)
            Me.columnNozeichiTelShigaiRendo = New Global.System.Data.DataColumn("NozeichiTelShigaiRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelShigaiRendo)
            Me.columnNozeichiTelShinaiRendo = New Global.System.Data.DataColumn("NozeichiTelShinaiRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelShinaiRendo)
            Me.columnNozeichiTelBangoRendo = New Global.System.Data.DataColumn("NozeichiTelBangoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelBangoRendo)
            Me.columnHojinName = New Global.System.Data.DataColumn("HojinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinName)
            Me.columnHojinNameKbn = New Global.System.Data.DataColumn("HojinNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinNameKbn)
            Me.columnHojinFurigana = New Global.System.Data.DataColumn("HojinFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinFurigana)
            Me.columnHojinFuriganaKbn = New Global.System.Data.DataColumn("HojinFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinFuriganaKbn)
            Me.columnDaihyoshaFurigana = New Global.System.Data.DataColumn("DaihyoshaFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaFurigana)
            Me.columnDaihyoshaFuriganaKbn = New Global.System.Data.DataColumn("DaihyoshaFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaFuriganaKbn)
            Me.columnDaihyoshaName = New Global.System.Data.DataColumn("DaihyoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaName)
            Me.columnDaihyoshaNameKbn = New Global.System.Data.DataColumn("DaihyoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaNameKbn)
            Me.columnKeiriSekininshaName = New Global.System.Data.DataColumn("KeiriSekininshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriSekininshaName)
            Me.columnKeiriSekininshaNameKbn = New Global.System.Data.DataColumn("KeiriSekininshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriSekininshaNameKbn)
            Me.columnKeiriSekininshaFurigana = New Global.System.Data.DataColumn("KeiriSekininshaFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriSekininshaFurigana)
            Me.columnKeiriSekininshaFuriganaKbn = New Global.System.Data.DataColumn("KeiriSekininshaFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriSekininshaFuriganaKbn)
            Me.columnJigyoShumoku = New Global.System.Data.DataColumn("JigyoShumoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShumoku)
            Me.columnJigyoShumokuKbn = New Global.System.Data.DataColumn("JigyoShumokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShumokuKbn)
            Me.columnZennenHojinWarigaku = New Global.System.Data.DataColumn("ZennenHojinWarigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenHojinWarigaku)
            Me.columnZenTsukisu = New Global.System.Data.DataColumn("ZenTsukisu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenTsukisu)
            Me.columnYoteiShinkokuZeigaku = New Global.System.Data.DataColumn("YoteiShinkokuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoteiShinkokuZeigaku)
            Me.columnYoteiShinkokuZeigakuKbn = New Global.System.Data.DataColumn("YoteiShinkokuZeigakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoteiShinkokuZeigakuKbn)
            Me.columnShuseiShinkokuHojinzeiGaku = New Global.System.Data.DataColumn("ShuseiShinkokuHojinzeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuseiShinkokuHojinzeiGaku)
            Me.columnHojinzeiGaku = New Global.System.Data.DataColumn("HojinzeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinzeiGaku)
            Me.columnKintoWarigakuJimushoTsukisu = New Global.System.Data.DataColumn("KintoWarigakuJimushoTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoWarigakuJimushoTsukisu)
            Me.columnKintoWarigakuKingaku = New Global.System.Data.DataColumn("KintoWarigakuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoWarigakuKingaku)
            Me.columnKintoWarigakuKingakuKbn = New Global.System.Data.DataColumn("KintoWarigakuKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoWarigakuKingakuKbn)
            Me.columnKintoWarigakuKingakuTekiyou = New Global.System.Data.DataColumn("KintoWarigakuKingakuTekiyou", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoWarigakuKingakuTekiyou)
            Me.columnShichousonminzei = New Global.System.Data.DataColumn("Shichousonminzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShichousonminzei)
            Me.columnJimushoJigyoushoName1 = New Global.System.Data.DataColumn("JimushoJigyoushoName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoName1)
            Me.columnJimushoJigyoushoName1JigyosyoRendo = New Global.System.Data.DataColumn("JimushoJigyoushoName1JigyosyoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoName1JigyosyoRendo)
            Me.columnJimushoJigyoushoName1Kbn = New Global.System.Data.DataColumn("JimushoJigyoushoName1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoName1Kbn)
            Me.columnJimushoJigyoushoAddress1 = New Global.System.Data.DataColumn("JimushoJigyoushoAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoAddress1)
            Me.columnJimushoJigyoushoAddress1JigyosyoRendo = New Global.System.Data.DataColumn("JimushoJigyoushoAddress1JigyosyoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoAddress1JigyosyoRendo)
            Me.columnJimushoJigyoushoAddress1Kbn = New Global.System.Data.DataColumn("JimushoJigyoushoAddress1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoAddress1Kbn)
            Me.columnJimushoJigyoushoJugyoin1 = New Global.System.Data.DataColumn("JimushoJigyoushoJugyoin1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoJugyoin1)
            Me.columnJimushoJigyoushoName2 = New Global.System.Data.DataColumn("JimushoJigyoushoName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoName2)
            Me.columnJimushoJigyoushoName2JigyosyoRendo = New Global.System.Data.DataColumn("JimushoJigyoushoName2JigyosyoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoName2JigyosyoRendo)
            Me.columnJimushoJigyoushoName2Kbn = New Global.System.Data.DataColumn("JimushoJigyoushoName2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoName2Kbn)
            Me.columnJimushoJigyoushoAddress2 = New Global.System.Data.DataColumn("JimushoJigyoushoAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoAddress2)
            Me.columnJimushoJigyoushoAddress2JigyosyoRendo = New Global.System.Data.DataColumn("JimushoJigyoushoAddress2JigyosyoRendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoAddress2JigyosyoRendo)
            Me.columnJimushoJigyoushoAddress2Kbn = New Global.System.Data.DataColumn("JimushoJigyoushoAddress2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoAddress2Kbn)
            Me.columnJimushoJigyoushoJugyoin2 = New Global.System.Data.DataColumn("JimushoJigyoushoJugyoin2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoJugyoin2)
            Me.columnJimushoJigyoushoJugyoinTotal = New Global.System.Data.DataColumn("JimushoJigyoushoJugyoinTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoJigyoushoJugyoinTotal)
            Me.columnZennenMeisaiHojinzeiGaku = New Global.System.Data.DataColumn("ZennenMeisaiHojinzeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiHojinzeiGaku)
            Me.columnZennenMeisaiHojinzeiGakuKakko = New Global.System.Data.DataColumn("ZennenMeisaiHojinzeiGakuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiHojinzeiGakuKakko)
            Me.columnZennenMeisaiHojinWarigaku = New Global.System.Data.DataColumn("ZennenMeisaiHojinWarigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiHojinWarigaku)
            Me.columnZennenMeisaiShichosonTokuteiKifuKojo = New Global.System.Data.DataColumn("ZennenMeisaiShichosonTokuteiKifuKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiShichosonTokuteiKifuKojo)
            Me.columnZennenMeisaiForeignShotokuKojoGaku = New Global.System.Data.DataColumn("ZennenMeisaiForeignShotokuKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiForeignShotokuKojoGaku)
            Me.columnZennenMeisaiGaikokuKojo = New Global.System.Data.DataColumn("ZennenMeisaiGaikokuKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiGaikokuKojo)
            Me.columnZennenMeisaiKasouKeiriKojo = New Global.System.Data.DataColumn("ZennenMeisaiKasouKeiriKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiKasouKeiriKojo)
            Me.columnZennenMeisaiSozeiJouyaku = New Global.System.Data.DataColumn("ZennenMeisaiSozeiJouyaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiSozeiJouyaku)
            Me.columnZennenMeisaiNoufuHojinzei = New Global.System.Data.DataColumn("ZennenMeisaiNoufuHojinzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiNoufuHojinzei)
            Me.columnZennenMeisaiNoufuHojinzeiKbn = New Global.System.Data.DataColumn("ZennenMeisaiNoufuHojinzeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiNoufuHojinzeiKbn)
            Me.columnZennenMeisaiShitoHitokukin = New Global.System.Data.DataColumn("ZennenMeisaiShitoHitokukin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiShitoHitokukin)
            Me.columnZennenMeisaiSashihikiHojinzei = New Global.System.Data.DataColumn("ZennenMeisaiSashihikiHojinzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenMeisaiSashihikiHojinzei)
            Me.columnZennenFrom = New Global.System.Data.DataColumn("ZennenFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenFrom)
            Me.columnZennenTo = New Global.System.Data.DataColumn("ZennenTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenTo)
            Me.columnChoushuYuyogaku = New Global.System.Data.DataColumn("ChoushuYuyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoushuYuyogaku)
            Me.columnHtsJimushoName = New Global.System.Data.DataColumn("HtsJimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHtsJimushoName)
            Me.columnHtsJimushoNameKbn = New Global.System.Data.DataColumn("HtsJimushoNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHtsJimushoNameKbn)
            Me.columnKanyoZeirishiName = New Global.System.Data.DataColumn("KanyoZeirishiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoZeirishiName)
            Me.columnKanyoZeirishiNameKbn = New Global.System.Data.DataColumn("KanyoZeirishiNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoZeirishiNameKbn)
            Me.columnKanyoZeirishiTel = New Global.System.Data.DataColumn("KanyoZeirishiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoZeirishiTel)
            Me.columnKanyoZeirishiTelKbn = New Global.System.Data.DataColumn("KanyoZeirishiTelKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoZeirishiTelKbn)
            Me.columnNofuKozaNumber = New Global.System.Data.DataColumn("NofuKozaNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKozaNumber)
            Me.columnNofuKanyusya = New Global.System.Data.DataColumn("NofuKanyusya", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKanyusya)
            Me.columnNofuShoriJiko = New Global.System.Data.DataColumn("NofuShoriJiko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShoriJiko)
            Me.columnNofuKanriNumber = New Global.System.Data.DataColumn("NofuKanriNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKanriNumber)
            Me.columnNofuKanriNumberKbn = New Global.System.Data.DataColumn("NofuKanriNumberKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKanriNumberKbn)
            Me.columnNofuHojinzei = New Global.System.Data.DataColumn("NofuHojinzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuHojinzei)
            Me.columnNofuHojinzeiKbn = New Global.System.Data.DataColumn("NofuHojinzeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuHojinzeiKbn)
            Me.columnNofuKintowari = New Global.System.Data.DataColumn("NofuKintowari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKintowari)
            Me.columnNofuKintowariKbn = New Global.System.Data.DataColumn("NofuKintowariKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKintowariKbn)
            Me.columnNofuChienkin = New Global.System.Data.DataColumn("NofuChienkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuChienkin)
            Me.columnNofuMei = New Global.System.Data.DataColumn("NofuMei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuMei)
            Me.columnNofuKoban = New Global.System.Data.DataColumn("NofuKoban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKoban)
            Me.columnNofuKingaku = New Global.System.Data.DataColumn("NofuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKingaku)
            Me.columnNofuTotal = New Global.System.Data.DataColumn("NofuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuTotal)
            Me.columnNofuBankName = New Global.System.Data.DataColumn("NofuBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuBankName)
            Me.columnNofuShitenName = New Global.System.Data.DataColumn("NofuShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShitenName)
            Me.columnNofuTorimatomeZipCode = New Global.System.Data.DataColumn("NofuTorimatomeZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuTorimatomeZipCode)
            Me.columnNofuTorimatome = New Global.System.Data.DataColumn("NofuTorimatome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuTorimatome)
            Me.columnNofuShikuchosonCode = New Global.System.Data.DataColumn("NofuShikuchosonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShikuchosonCode)
            Me.columnNofuShikuchosonCodeKbn = New Global.System.Data.DataColumn("NofuShikuchosonCodeKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShikuchosonCodeKbn)
            Me.columnNofuShichosonName = New Global.System.Data.DataColumn("NofuShichosonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShichosonName)
            Me.columnNofuShichosonNameKbn = New Global.System.Data.DataColumn("NofuShichosonNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShichosonNameKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnShikuchosonCode}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnShikuchosonCode.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC20x03Row() As M_HtsC20x03Row
            Return CType(Me.NewRow,M_HtsC20x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC20x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC20x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC20x03RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC20x03RowChanged(Me, New M_HtsC20x03RowChangeEvent(CType(e.Row,M_HtsC20x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC20x03RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC20x03RowChanging(Me, New M_HtsC20x03RowChangeEvent(CType(e.Row,M_HtsC20x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC20x03RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC20x03RowDeleted(Me, New M_HtsC20x03RowChangeEvent(CType(e.Row,M_HtsC20x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC20x03RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC20x03RowDeleting(Me, New M_HtsC20x03RowChangeEvent(CType(e.Row,M_HtsC20x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC20x03Row(ByVal row As M_HtsC20x03Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTodofukenCode As Global.System.Data.DataColumn
        
        Private columnTodofukenName As Global.System.Data.DataColumn
        
        Private columnSeiriNumber As Global.System.Data.DataColumn
        
        Private columnJimushoNumber As Global.System.Data.DataColumn
        
        Private columnHojinNumber As Global.System.Data.DataColumn
        
        Private columnShinokuKbn As Global.System.Data.DataColumn
        
        Private columnTeishutsuKenzeiName As Global.System.Data.DataColumn
        
        Private columnTeishutsuKenzeiNameKbn As Global.System.Data.DataColumn
        
        Private columnEltaxChihoKokyoCode As Global.System.Data.DataColumn
        
        Private columnEltaxZeimuJimushoCode As Global.System.Data.DataColumn
        
        Private columnSheitenAddress As Global.System.Data.DataColumn
        
        Private columnSheitenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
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
        
        Private columnDaihyoshaName As Global.System.Data.DataColumn
        
        Private columnDaihyoshaNameKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFurigana As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaName As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaNameKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaFurigana As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnJigyoShumoku As Global.System.Data.DataColumn
        
        Private columnJigyoShumokuKbn As Global.System.Data.DataColumn
        
        Private columnJigyoZeigaku As Global.System.Data.DataColumn
        
        Private columnZenTsukisu As Global.System.Data.DataColumn
        
        Private columnShotokuWarigaku As Global.System.Data.DataColumn
        
        Private columnShotokuWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnFukakachiWarigaku As Global.System.Data.DataColumn
        
        Private columnFukakachiWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnShihonWarigaku As Global.System.Data.DataColumn
        
        Private columnShihonWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnShunyuWarigaku As Global.System.Data.DataColumn
        
        Private columnShunyuWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnZenJigyonendoChihozeiTokubetsu As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiTokubetsuzeigaku As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiTokubetsuzeigakuKbn As Global.System.Data.DataColumn
        
        Private columnYoteiShinkokuZeigaku As Global.System.Data.DataColumn
        
        Private columnShuseiJigyozeigaku As Global.System.Data.DataColumn
        
        Private columnNoufuJigyozeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuTotal As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuKazei As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuUnder400Kazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuUnder400ZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotokuUnder400Zeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotoku400To800Kazei As Global.System.Data.DataColumn
        
        Private columnZennenShotoku400To800ZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotoku400To800Zeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuOver400Kazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuOver400ZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotokuOver400Zeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuTotalazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuTotalZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuKeigenZeiritsuKazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuKeigenZeiritsuZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotokuKeigenZeiritsuZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariTotal As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariKazei As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariTotal As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariKazei As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariTotal As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariKazei As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenTotalJigyozei As Global.System.Data.DataColumn
        
        Private columnZennenKaiseiFusokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenJigyoTokuteiKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenKasouKeiri As Global.System.Data.DataColumn
        
        Private columnZennenSozeiJoyaku As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozei As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiShotoku As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiFukakachi As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiShihon As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiShunyu As Global.System.Data.DataColumn
        
        Private columnTominzeiZennenHojinwari As Global.System.Data.DataColumn
        
        Private columnTominzeiYoteiShinkoku As Global.System.Data.DataColumn
        
        Private columnTominzeiYoteiShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnTominzeiShuseiToukiHojinzei As Global.System.Data.DataColumn
        
        Private columnTominzeiNoufuHojinzei As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariTsukisu As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariCalc As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariCalcKbn As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariKingaku As Global.System.Data.DataColumn
        
        Private columnTominzeiNoufuGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiKobetu As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiKobetuKakko As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiWarigaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiTodofukenKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiGaikokuHojinKojo As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiKasouKeiri As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiSozeiJoyaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiNoufuHojinzei As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiNoufuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiLeaseHojinzei As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiSashihikiHojinzeigaku As Global.System.Data.DataColumn
        
        Private columnShotokuwariKazei As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnShunyuwariKazei As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnTotalChihoHojin As Global.System.Data.DataColumn
        
        Private columnKasokeiriKojogaku As Global.System.Data.DataColumn
        
        Private columnSozeiKojogaku As Global.System.Data.DataColumn
        
        Private columnNofuChihoHojin As Global.System.Data.DataColumn
        
        Private columnZennendoFrom As Global.System.Data.DataColumn
        
        Private columnZennendoTo As Global.System.Data.DataColumn
        
        Private columnHo15no4Zeigaku As Global.System.Data.DataColumn
        
        Private columnBikou As Global.System.Data.DataColumn
        
        Private columnHtsJimushoName As Global.System.Data.DataColumn
        
        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiName As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTelKbn As Global.System.Data.DataColumn
        
        Private columnNofuTodofukenNumber As Global.System.Data.DataColumn
        
        Private columnNofuKozaNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanyusha As Global.System.Data.DataColumn
        
        Private columnNofuShoriJiko As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuHojinzei As Global.System.Data.DataColumn
        
        Private columnNofudofuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuKintowari As Global.System.Data.DataColumn
        
        Private columnNofudofuKintowariKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuEntaikin As Global.System.Data.DataColumn
        
        Private columnNofudofuTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShotokuwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShotokuwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFukakatiwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFukakatiwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShihonwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShihonwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShunyuwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShunyuwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsu As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsuKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsuTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoEntaikin As Global.System.Data.DataColumn
        
        Private columnNofuJigyoKashoshinkokuKasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFushinkokuKasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoJukasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoTotal As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnKazeiJimusho As Global.System.Data.DataColumn
        
        Private columnNofuBankName As Global.System.Data.DataColumn
        
        Private columnNofuShitenName As Global.System.Data.DataColumn
        
        Private columnNofuTorimatomeZipCode As Global.System.Data.DataColumn
        
        Private columnNofuTorimatome As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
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
            Me.columnJigyoZeigaku = MyBase.Columns("JigyoZeigaku")
            Me.columnZenTsukisu = MyBase.Columns("ZenTsukisu")
            Me.columnShotokuWarigaku = MyBase.Columns("ShotokuWarigaku")
            Me.columnShotokuWarigakuKbn = MyBase.Columns("ShotokuWarigakuKbn")
            Me.columnFukakachiWarigaku = MyBase.Columns("FukakachiWarigaku")
            Me.columnFukakachiWarigakuKbn = MyBase.Columns("FukakachiWarigakuKbn")
            Me.columnShihonWarigaku = MyBase.Columns("ShihonWarigaku")
            Me.columnShihonWarigakuKbn = MyBase.Columns("ShihonWarigakuKbn")
            Me.columnShunyuWarigaku = MyBase.Columns("ShunyuWarigaku")
            Me.columnShunyuWarigakuKbn = MyBase.Columns("ShunyuWarigakuKbn")
            Me.columnZenJigyonendoChihozeiTokubetsu = MyBase.Columns("ZenJigyonendoChihozeiTokubetsu")
            Me.columnChihoHojinzeiTokubetsuzeigaku = MyBase.Columns("ChihoHojinzeiTokubetsuzeigaku")
            Me.columnChihoHojinzeiTokubetsuzeigakuKbn = MyBase.Columns("ChihoHojinzeiTokubetsuzeigakuKbn")
            Me.columnYoteiShinkokuZeigaku = MyBase.Columns("YoteiShinkokuZeigaku")
            Me.columnShuseiJigyozeigaku = MyBase.Columns("ShuseiJigyozeigaku")
            Me.columnNoufuJigyozeigaku = MyBase.Columns("NoufuJigyozeigaku")
            Me.columnZennenShotokuTotal = MyBase.Columns("ZennenShotokuTotal")
            Me.columnShotokuKingakuKazei = MyBase.Columns("ShotokuKingakuKazei")
            Me.columnShotokuKingakuZeigaku = MyBase.Columns("ShotokuKingakuZeigaku")
            Me.columnZennenShotokuUnder400Kazei = MyBase.Columns("ZennenShotokuUnder400Kazei")
            Me.columnZennenShotokuUnder400ZeiRitsu = MyBase.Columns("ZennenShotokuUnder400ZeiRitsu")
            Me.columnZennenShotokuUnder400Zeigaku = MyBase.Columns("ZennenShotokuUnder400Zeigaku")
            Me.columnZennenShotoku400To800Kazei = MyBase.Columns("ZennenShotoku400To800Kazei")
            Me.columnZennenShotoku400To800ZeiRitsu = MyBase.Columns("ZennenShotoku400To800ZeiRitsu")
            Me.columnZennenShotoku400To800Zeigaku = MyBase.Columns("ZennenShotoku400To800Zeigaku")
            Me.columnZennenShotokuOver400Kazei = MyBase.Columns("ZennenShotokuOver400Kazei")
            Me.columnZennenShotokuOver400ZeiRitsu = MyBase.Columns("ZennenShotokuOver400ZeiRitsu")
            Me.columnZennenShotokuOver400Zeigaku = MyBase.Columns("ZennenShotokuOver400Zeigaku")
            Me.columnZennenShotokuTotalazei = MyBase.Columns("ZennenShotokuTotalazei")
            Me.columnZennenShotokuTotalZeigaku = MyBase.Columns("ZennenShotokuTotalZeigaku")
            Me.columnZennenShotokuKeigenZeiritsuKazei = MyBase.Columns("ZennenShotokuKeigenZeiritsuKazei")
            Me.columnZennenShotokuKeigenZeiritsuZeiRitsu = MyBase.Columns("ZennenShotokuKeigenZeiritsuZeiRitsu")
            Me.columnZennenShotokuKeigenZeiritsuZeigaku = MyBase.Columns("ZennenShotokuKeigenZeiritsuZeigaku")
            Me.columnZennenFukakachiwariTotal = MyBase.Columns("ZennenFukakachiwariTotal")
            Me.columnZennenFukakachiwariKazei = MyBase.Columns("ZennenFukakachiwariKazei")
            Me.columnZennenFukakachiwariZeiritsu = MyBase.Columns("ZennenFukakachiwariZeiritsu")
            Me.columnZennenFukakachiwariZeigaku = MyBase.Columns("ZennenFukakachiwariZeigaku")
            Me.columnZennenShihonwariTotal = MyBase.Columns("ZennenShihonwariTotal")
            Me.columnZennenShihonwariKazei = MyBase.Columns("ZennenShihonwariKazei")
            Me.columnZennenShihonwariZeiritsu = MyBase.Columns("ZennenShihonwariZeiritsu")
            Me.columnZennenShihonwariZeigaku = MyBase.Columns("ZennenShihonwariZeigaku")
            Me.columnZennenShunyuwariTotal = MyBase.Columns("ZennenShunyuwariTotal")
            Me.columnZennenShunyuwariKazei = MyBase.Columns("ZennenShunyuwariKazei")
            Me.columnZennenShunyuwariZeiritsu = MyBase.Columns("ZennenShunyuwariZeiritsu")
            Me.columnZennenShunyuwariZeigaku = MyBase.Columns("ZennenShunyuwariZeigaku")
            Me.columnZennenTotalJigyozei = MyBase.Columns("ZennenTotalJigyozei")
            Me.columnZennenKaiseiFusokuKojoGaku = MyBase.Columns("ZennenKaiseiFusokuKojoGaku")
            Me.columnZennenJigyoTokuteiKifuKojoGaku = MyBase.Columns("ZennenJigyoTokuteiKifuKojoGaku")
            Me.columnZennenKasouKeiri = MyBase.Columns("ZennenKasouKeiri")
            Me.columnZennenSozeiJoyaku = MyBase.Columns("ZennenSozeiJoyaku")
            Me.columnZennenNofuJigyozei = MyBase.Columns("ZennenNofuJigyozei")
            Me.columnZennenNofuJigyozeiShotoku = MyBase.Columns("ZennenNofuJigyozeiShotoku")
            Me.columnZennenNofuJigyozeiFukakachi = MyBase.Columns("ZennenNofuJigyozeiFukakachi")
            Me.columnZennenNofuJigyozeiShihon = MyBase.Columns("ZennenNofuJigyozeiShihon")
            Me.columnZennenNofuJigyozeiShunyu = MyBase.Columns("ZennenNofuJigyozeiShunyu")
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
            Me.columnZennenMeisaiHojinzeiKobetu = MyBase.Columns("ZennenMeisaiHojinzeiKobetu")
            Me.columnZennenMeisaiHojinzeiKobetuKakko = MyBase.Columns("ZennenMeisaiHojinzeiKobetuKakko")
            Me.columnZennenMeisaiHojinzeiWarigaku = MyBase.Columns("ZennenMeisaiHojinzeiWarigaku")
            Me.columnZennenMeisaiTodofukenKifuKojoGaku = MyBase.Columns("ZennenMeisaiTodofukenKifuKojoGaku")
            Me.columnZennenMeisaiForeignShotokuKojoGaku = MyBase.Columns("ZennenMeisaiForeignShotokuKojoGaku")
            Me.columnZennenMeisaiGaikokuHojinKojo = MyBase.Columns("ZennenMeisaiGaikokuHojinKojo")
            Me.columnZennenMeisaiKasouKeiri = MyBase.Columns("ZennenMeisaiKasouKeiri")
            Me.columnZennenMeisaiSozeiJoyaku = MyBase.Columns("ZennenMeisaiSozeiJoyaku")
            Me.columnZennenMeisaiNoufuHojinzei = MyBase.Columns("ZennenMeisaiNoufuHojinzei")
            Me.columnZennenMeisaiNoufuHojinzeiKbn = MyBase.Columns("ZennenMeisaiNoufuHojinzeiKbn")
            Me.columnZennenMeisaiLeaseHojinzei = MyBase.Columns("ZennenMeisaiLeaseHojinzei")
            Me.columnZennenMeisaiSashihikiHojinzeigaku = MyBase.Columns("ZennenMeisaiSashihikiHojinzeigaku")
            Me.columnShotokuwariKazei = MyBase.Columns("ShotokuwariKazei")
            Me.columnShotokuwariZeiritsu = MyBase.Columns("ShotokuwariZeiritsu")
            Me.columnShotokuwariZeigaku = MyBase.Columns("ShotokuwariZeigaku")
            Me.columnShunyuwariKazei = MyBase.Columns("ShunyuwariKazei")
            Me.columnShunyuwariZeiritsu = MyBase.Columns("ShunyuwariZeiritsu")
            Me.columnShunyuwariZeigaku = MyBase.Columns("ShunyuwariZeigaku")
            Me.columnTotalChihoHojin = MyBase.Columns("TotalChihoHojin")
            Me.columnKasokeiriKojogaku = MyBase.Columns("KasokeiriKojogaku")
            Me.columnSozeiKojogaku = MyBase.Columns("SozeiKojogaku")
            Me.columnNofuChihoHojin = MyBase.Columns("NofuChihoHojin")
            Me.columnZennendoFrom = MyBase.Columns("ZennendoFrom")
            Me.columnZennendoTo = MyBase.Columns("ZennendoTo")
            Me.columnHo15no4Zeigaku = MyBase.Columns("Ho15no4Zeigaku")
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

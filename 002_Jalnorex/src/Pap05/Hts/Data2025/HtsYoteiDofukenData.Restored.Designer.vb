' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData

    Partial Public Class M_HtsYoteiDofukenDataTable
        Public ReadOnly Property ShitenAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddressKbn
            End Get
        End Property

        Public ReadOnly Property HontenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddress
            End Get
        End Property

        Public ReadOnly Property HontenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddressJigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property HontenAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddressKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShigai
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShinaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShinai
            End Get
        End Property

        Public ReadOnly Property NozeichiTelBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelBango
            End Get
        End Property

        Public ReadOnly Property NozeichiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShigaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShigaiRendo
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShinaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShinaiRendo
            End Get
        End Property

        Public ReadOnly Property NozeichiTelBangoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelBangoRendo
            End Get
        End Property

        Public ReadOnly Property HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinName
            End Get
        End Property

        Public ReadOnly Property HojinNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNameKbn
            End Get
        End Property

        Public ReadOnly Property HojinFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinFurigana
            End Get
        End Property

        Public ReadOnly Property HojinFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaName
            End Get
        End Property

        Public ReadOnly Property DaihyoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameKbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFurigana
            End Get
        End Property

        Public ReadOnly Property DaihyoshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaName
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaNameKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaFurigana
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumoku
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumokuKbn
            End Get
        End Property

        Public ReadOnly Property JigyoZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZeigaku
            End Get
        End Property

        Public ReadOnly Property ZenTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenTsukisu
            End Get
        End Property

        Public ReadOnly Property ShotokuWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuWarigaku
            End Get
        End Property

        Public ReadOnly Property ShotokuWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property FukakachiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiWarigaku
            End Get
        End Property

        Public ReadOnly Property FukakachiWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property ShihonWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonWarigaku
            End Get
        End Property

        Public ReadOnly Property ShihonWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property ShunyuWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuWarigaku
            End Get
        End Property

        Public ReadOnly Property ShunyuWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property ZenJigyonendoChihozeiTokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyonendoChihozeiTokubetsu
            End Get
        End Property

        Public ReadOnly Property ChihoHojinzeiTokubetsuzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoHojinzeiTokubetsuzeigaku
            End Get
        End Property

        Public ReadOnly Property ChihoHojinzeiTokubetsuzeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoHojinzeiTokubetsuzeigakuKbn
            End Get
        End Property

        Public ReadOnly Property YoteiShinkokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShinkokuZeigaku
            End Get
        End Property

        Public ReadOnly Property ShuseiJigyozeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiJigyozeigaku
            End Get
        End Property

        Public ReadOnly Property NoufuJigyozeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoufuJigyozeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuTotal
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuKazei
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuZeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuUnder400KazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuUnder400Kazei
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuUnder400ZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuUnder400ZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuUnder400ZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuUnder400Zeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShotoku400To800KazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotoku400To800Kazei
            End Get
        End Property

        Public ReadOnly Property ZennenShotoku400To800ZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotoku400To800ZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ZennenShotoku400To800ZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotoku400To800Zeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuOver400KazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuOver400Kazei
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuOver400ZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuOver400ZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuOver400ZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuOver400Zeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuTotalazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuTotalazei
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuTotalZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuTotalZeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuKeigenZeiritsuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuKeigenZeiritsuKazei
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuKeigenZeiritsuZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuKeigenZeiritsuZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ZennenShotokuKeigenZeiritsuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShotokuKeigenZeiritsuZeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenFukakachiwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenFukakachiwariTotal
            End Get
        End Property

        Public ReadOnly Property ZennenFukakachiwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenFukakachiwariKazei
            End Get
        End Property

        Public ReadOnly Property ZennenFukakachiwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenFukakachiwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property ZennenFukakachiwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenFukakachiwariZeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShihonwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShihonwariTotal
            End Get
        End Property

        Public ReadOnly Property ZennenShihonwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShihonwariKazei
            End Get
        End Property

        Public ReadOnly Property ZennenShihonwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShihonwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property ZennenShihonwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShihonwariZeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenShunyuwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShunyuwariTotal
            End Get
        End Property

        Public ReadOnly Property ZennenShunyuwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShunyuwariKazei
            End Get
        End Property

        Public ReadOnly Property ZennenShunyuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShunyuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property ZennenShunyuwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenShunyuwariZeigaku
            End Get
        End Property

        Public ReadOnly Property ZennenTotalJigyozeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenTotalJigyozei
            End Get
        End Property

        Public ReadOnly Property ZennenKaiseiFusokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenKaiseiFusokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenJigyoTokuteiKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenJigyoTokuteiKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenKasouKeiriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenKasouKeiri
            End Get
        End Property

        Public ReadOnly Property ZennenSozeiJoyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenSozeiJoyaku
            End Get
        End Property

        Public ReadOnly Property ZennenNofuJigyozeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenNofuJigyozei
            End Get
        End Property

        Public ReadOnly Property ZennenNofuJigyozeiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenNofuJigyozeiShotoku
            End Get
        End Property

        Public ReadOnly Property ZennenNofuJigyozeiFukakachiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenNofuJigyozeiFukakachi
            End Get
        End Property

        Public ReadOnly Property ZennenNofuJigyozeiShihonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenNofuJigyozeiShihon
            End Get
        End Property

        Public ReadOnly Property ZennenNofuJigyozeiShunyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenNofuJigyozeiShunyu
            End Get
        End Property

        Public ReadOnly Property TominzeiZennenHojinwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiZennenHojinwari
            End Get
        End Property

        Public ReadOnly Property TominzeiYoteiShinkokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiYoteiShinkoku
            End Get
        End Property

        Public ReadOnly Property TominzeiYoteiShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiYoteiShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property TominzeiShuseiToukiHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiShuseiToukiHojinzei
            End Get
        End Property

        Public ReadOnly Property TominzeiNoufuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiNoufuHojinzei
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariTsukisu
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariCalc
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariCalcKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariCalcKbn
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariKingaku
            End Get
        End Property

        Public ReadOnly Property TominzeiNoufuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiNoufuGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiKobetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiKobetu
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiKobetuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiKobetuKakko
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiTodofukenKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiTodofukenKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiGaikokuHojinKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiGaikokuHojinKojo
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiKasouKeiriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiKasouKeiri
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiSozeiJoyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiSozeiJoyaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiNoufuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiNoufuHojinzei
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiNoufuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiNoufuHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiLeaseHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiLeaseHojinzei
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiSashihikiHojinzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiSashihikiHojinzeigaku
            End Get
        End Property

        Public ReadOnly Property ShotokuwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariKazei
            End Get
        End Property

        Public ReadOnly Property ShotokuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property ShotokuwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariZeigaku
            End Get
        End Property

        Public ReadOnly Property ShunyuwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuwariKazei
            End Get
        End Property

        Public ReadOnly Property ShunyuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property ShunyuwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuwariZeigaku
            End Get
        End Property

        Public ReadOnly Property TotalChihoHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalChihoHojin
            End Get
        End Property

        Public ReadOnly Property KasokeiriKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasokeiriKojogaku
            End Get
        End Property

        Public ReadOnly Property SozeiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSozeiKojogaku
            End Get
        End Property

        Public ReadOnly Property NofuChihoHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuChihoHojin
            End Get
        End Property

        Public ReadOnly Property ZennendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennendoFrom
            End Get
        End Property

        Public ReadOnly Property ZennendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennendoTo
            End Get
        End Property

        Public ReadOnly Property Ho15no4ZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHo15no4Zeigaku
            End Get
        End Property

        Public ReadOnly Property BikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBikou
            End Get
        End Property

        Public ReadOnly Property HtsJimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtsJimushoName
            End Get
        End Property

        Public ReadOnly Property HtsJimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtsJimushoNameKbn
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiName
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiNameKbn
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTel
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTelKbn
            End Get
        End Property

        Public ReadOnly Property NofuTodofukenNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTodofukenNumber
            End Get
        End Property

        Public ReadOnly Property NofuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKozaNumber
            End Get
        End Property

        Public ReadOnly Property NofuKanyushaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanyusha
            End Get
        End Property

        Public ReadOnly Property NofuShoriJikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShoriJiko
            End Get
        End Property

        Public ReadOnly Property NofuKanriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanriNumber
            End Get
        End Property

        Public ReadOnly Property NofuKanriNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanriNumberKbn
            End Get
        End Property

        Public ReadOnly Property NofudofuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuHojinzei
            End Get
        End Property

        Public ReadOnly Property NofudofuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property NofudofuKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuKintowari
            End Get
        End Property

        Public ReadOnly Property NofudofuKintowariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuKintowariKbn
            End Get
        End Property

        Public ReadOnly Property NofudofuEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuEntaikin
            End Get
        End Property

        Public ReadOnly Property NofudofuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuTotal
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShotokuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShotokuwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShotokuwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShotokuwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFukakatiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFukakatiwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFukakatiwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFukakatiwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShihonwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShihonwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShihonwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShihonwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShunyuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShunyuwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsu
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsuKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsuTotal
            End Get
        End Property

        Public ReadOnly Property NofuJigyoEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoEntaikin
            End Get
        End Property

        Public ReadOnly Property NofuJigyoKashoshinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoKashoshinkokuKasan
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFushinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFushinkokuKasan
            End Get
        End Property

        Public ReadOnly Property NofuJigyoJukasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoJukasan
            End Get
        End Property

        Public ReadOnly Property NofuJigyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoTotal
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property KazeiJimushoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiJimusho
            End Get
        End Property

        Public ReadOnly Property NofuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuBankName
            End Get
        End Property

        Public ReadOnly Property NofuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShitenName
            End Get
        End Property

        Public ReadOnly Property NofuTorimatomeZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTorimatomeZipCode
            End Get
        End Property

        Public ReadOnly Property NofuTorimatomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTorimatome
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsYoteiDofukenRow
            Get
                Return CType(Me.Rows(index),M_HtsYoteiDofukenRow)
            End Get
        End Property

        Public Sub AddM_HtsYoteiDofukenRow(ByVal row As M_HtsYoteiDofukenRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsYoteiDofukenRow
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsYoteiDofuken.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TodofukenNameColumn)
        End Function

        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsYoteiDofuken.TodofukenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.SeiriNumberColumn)
        End Function

        Public Sub SetSeiriNumberNull()
            Me(Me.tableM_HtsYoteiDofuken.SeiriNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.JimushoNumberColumn)
        End Function

        Public Sub SetJimushoNumberNull()
            Me(Me.tableM_HtsYoteiDofuken.JimushoNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HojinNumberColumn)
        End Function

        Public Sub SetHojinNumberNull()
            Me(Me.tableM_HtsYoteiDofuken.HojinNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShinokuKbnColumn)
        End Function

        Public Sub SetShinokuKbnNull()
            Me(Me.tableM_HtsYoteiDofuken.ShinokuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuKenzeiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameColumn)
        End Function

        Public Sub SetTeishutsuKenzeiNameNull()
            Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuKenzeiNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameKbnColumn)
        End Function

        Public Sub SetTeishutsuKenzeiNameKbnNull()
            Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxChihoKokyoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.EltaxChihoKokyoCodeColumn)
        End Function

        Public Sub SetEltaxChihoKokyoCodeNull()
            Me(Me.tableM_HtsYoteiDofuken.EltaxChihoKokyoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxZeimuJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.EltaxZeimuJimushoCodeColumn)
        End Function

        Public Sub SetEltaxZeimuJimushoCodeNull()
            Me(Me.tableM_HtsYoteiDofuken.EltaxZeimuJimushoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSheitenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.SheitenAddressColumn)
        End Function

        Public Sub SetSheitenAddressNull()
            Me(Me.tableM_HtsYoteiDofuken.SheitenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSheitenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.SheitenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetSheitenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsYoteiDofuken.SheitenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShitenAddressKbnColumn)
        End Function

        Public Sub SetShitenAddressKbnNull()
            Me(Me.tableM_HtsYoteiDofuken.ShitenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HontenAddressColumn)
        End Function

        Public Sub SetHontenAddressNull()
            Me(Me.tableM_HtsYoteiDofuken.HontenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HontenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetHontenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsYoteiDofuken.HontenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HontenAddressKbnColumn)
        End Function

        Public Sub SetHontenAddressKbnNull()
            Me(Me.tableM_HtsYoteiDofuken.HontenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiTelShigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiColumn)
        End Function

        Public Function IsNozeichiTelShinaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiColumn)
        End Function

        Public Function IsNozeichiTelBangoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoColumn)
        End Function

        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelKbnColumn)
        End Function

        Public Function IsNozeichiTelShigaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiRendoColumn)
        End Function

        Public Function IsNozeichiTelShinaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiRendoColumn)
        End Function

        Public Function IsNozeichiTelBangoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoRendoColumn)
        End Function

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsYoteiDofuken.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HojinNameKbnColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.HojinFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.DaihyoshaNameColumn)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.DaihyoshaNameKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriSekininshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaKbnColumn)
        End Function

        Public Function IsJigyoShumokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.JigyoShumokuColumn)
        End Function

        Public Sub SetJigyoShumokuNull()
            Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoShumokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.JigyoShumokuKbnColumn)
        End Function

        Public Function IsJigyoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.JigyoZeigakuColumn)
        End Function

        Public Function IsZenTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZenTsukisuColumn)
        End Function

        Public Sub SetZenTsukisuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZenTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuColumn)
        End Function

        Public Sub SetShotokuWarigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFukakachiWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuColumn)
        End Function

        Public Sub SetFukakachiWarigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShihonWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShihonWarigakuColumn)
        End Function

        Public Sub SetShihonWarigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShunyuWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuColumn)
        End Function

        Public Sub SetShunyuWarigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenJigyonendoChihozeiTokubetsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZenJigyonendoChihozeiTokubetsuColumn)
        End Function

        Public Function IsChihoHojinzeiTokubetsuzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuColumn)
        End Function

        Public Sub SetChihoHojinzeiTokubetsuzeigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYoteiShinkokuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.YoteiShinkokuZeigakuColumn)
        End Function

        Public Function IsShuseiJigyozeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShuseiJigyozeigakuColumn)
        End Function

        Public Sub SetShuseiJigyozeigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShuseiJigyozeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNoufuJigyozeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NoufuJigyozeigakuColumn)
        End Function

        Public Function IsZennenShotokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalColumn)
        End Function

        Public Sub SetZennenShotokuTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuKingakuKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShotokuKingakuKazeiColumn)
        End Function

        Public Sub SetShotokuKingakuKazeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuKingakuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShotokuKingakuZeigakuColumn)
        End Function

        Public Sub SetShotokuKingakuZeigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenFukakachiwariTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariTotalColumn)
        End Function

        Public Sub SetZennenFukakachiwariTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenFukakachiwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariKazeiColumn)
        End Function

        Public Sub SetZennenFukakachiwariKazeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenFukakachiwariZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeiritsuColumn)
        End Function

        Public Sub SetZennenFukakachiwariZeiritsuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenFukakachiwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeigakuColumn)
        End Function

        Public Function IsZennenShihonwariTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShihonwariTotalColumn)
        End Function

        Public Sub SetZennenShihonwariTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenShihonwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShihonwariKazeiColumn)
        End Function

        Public Sub SetZennenShihonwariKazeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenShihonwariZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeiritsuColumn)
        End Function

        Public Sub SetZennenShihonwariZeiritsuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenShihonwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeigakuColumn)
        End Function

        Public Function IsZennenShunyuwariTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariTotalColumn)
        End Function

        Public Sub SetZennenShunyuwariTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenShunyuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariKazeiColumn)
        End Function

        Public Sub SetZennenShunyuwariKazeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenShunyuwariZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeiritsuColumn)
        End Function

        Public Sub SetZennenShunyuwariZeiritsuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenShunyuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeigakuColumn)
        End Function

        Public Function IsZennenTotalJigyozeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenTotalJigyozeiColumn)
        End Function

        Public Function IsZennenKasouKeiriNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenKasouKeiriColumn)
        End Function

        Public Sub SetZennenKasouKeiriNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenKasouKeiriColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenSozeiJoyakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenSozeiJoyakuColumn)
        End Function

        Public Sub SetZennenSozeiJoyakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenSozeiJoyakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenNofuJigyozeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiColumn)
        End Function

        Public Function IsZennenNofuJigyozeiShotokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShotokuColumn)
        End Function

        Public Sub SetZennenNofuJigyozeiShotokuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShotokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenNofuJigyozeiFukakachiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiFukakachiColumn)
        End Function

        Public Sub SetZennenNofuJigyozeiFukakachiNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiFukakachiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenNofuJigyozeiShihonNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShihonColumn)
        End Function

        Public Sub SetZennenNofuJigyozeiShihonNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShihonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenNofuJigyozeiShunyuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShunyuColumn)
        End Function

        Public Sub SetZennenNofuJigyozeiShunyuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShunyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiZennenHojinwariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiZennenHojinwariColumn)
        End Function

        Public Function IsTominzeiYoteiShinkokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuColumn)
        End Function

        Public Function IsTominzeiShuseiToukiHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiShuseiToukiHojinzeiColumn)
        End Function

        Public Sub SetTominzeiShuseiToukiHojinzeiNull()
            Me(Me.tableM_HtsYoteiDofuken.TominzeiShuseiToukiHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiNoufuHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiNoufuHojinzeiColumn)
        End Function

        Public Function IsTominzeiKintowariTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiKintowariTsukisuColumn)
        End Function

        Public Sub SetTominzeiKintowariTsukisuNull()
            Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiKintowariCalcNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcColumn)
        End Function

        Public Sub SetTominzeiKintowariCalcNull()
            Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiKintowariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiKintowariKingakuColumn)
        End Function

        Public Function IsTominzeiNoufuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TominzeiNoufuGakuColumn)
        End Function

        Public Function IsZennenMeisaiHojinzeiKobetuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiKobetuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinzeiKobetuKakkoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuKakkoColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiKobetuKakkoNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinzeiWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiWarigakuColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiWarigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZennenMeisaiTodofukenKifuKojoGakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiTodofukenKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiForeignShotokuKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiForeignShotokuKojoGakuColumn)
        End Function

        Public Sub SetZennenMeisaiForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiGaikokuHojinKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiGaikokuHojinKojoColumn)
        End Function

        Public Sub SetZennenMeisaiGaikokuHojinKojoNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiGaikokuHojinKojoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiKasouKeiriNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiKasouKeiriColumn)
        End Function

        Public Sub SetZennenMeisaiKasouKeiriNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiKasouKeiriColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiSozeiJoyakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSozeiJoyakuColumn)
        End Function

        Public Sub SetZennenMeisaiSozeiJoyakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSozeiJoyakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiLeaseHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiLeaseHojinzeiColumn)
        End Function

        Public Sub SetZennenMeisaiLeaseHojinzeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiLeaseHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiSashihikiHojinzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSashihikiHojinzeigakuColumn)
        End Function

        Public Sub SetZennenMeisaiSashihikiHojinzeigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSashihikiHojinzeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShotokuwariKazeiColumn)
        End Function

        Public Sub SetShotokuwariKazeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ShotokuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariZeiritsuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShotokuwariZeigakuColumn)
        End Function

        Public Function IsShunyuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShunyuwariKazeiColumn)
        End Function

        Public Sub SetShunyuwariKazeiNull()
            Me(Me.tableM_HtsYoteiDofuken.ShunyuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShunyuwariZeiritsuNull()
            Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShunyuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ShunyuwariZeigakuColumn)
        End Function

        Public Function IsTotalChihoHojinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TotalChihoHojinColumn)
        End Function

        Public Function IsKasokeiriKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.KasokeiriKojogakuColumn)
        End Function

        Public Sub SetKasokeiriKojogakuNull()
            Me(Me.tableM_HtsYoteiDofuken.KasokeiriKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSozeiKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.SozeiKojogakuColumn)
        End Function

        Public Sub SetSozeiKojogakuNull()
            Me(Me.tableM_HtsYoteiDofuken.SozeiKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuChihoHojinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.NofuChihoHojinColumn)
        End Function

        Public Sub SetNofuChihoHojinNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuChihoHojinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennendoFromColumn)
        End Function

        Public Function IsZennendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.ZennendoToColumn)
        End Function

        Public Function IsHo15no4ZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.Ho15no4ZeigakuColumn)
        End Function

        Public Sub SetHo15no4ZeigakuNull()
            Me(Me.tableM_HtsYoteiDofuken.Ho15no4ZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.BikouColumn)
        End Function

        Public Sub SetBikouNull()
            Me(Me.tableM_HtsYoteiDofuken.BikouColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKanyoZeirishiTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelColumn)
        End Function

        Public Function IsKanyoZeirishiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelKbnColumn)
        End Function

        Public Sub SetNofuShoriJikoNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuShoriJikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuHojinzeiNull()
            Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuKintowariNull()
            Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuEntaikinNull()
            Me(Me.tableM_HtsYoteiDofuken.NofudofuEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.NofudofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShotokuwariNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFukakatiwariNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShihonwariNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShunyuwariNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoChihohojintokubetsuNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoEntaikinNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoKashoshinkokuKasanNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoKashoshinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFushinkokuKasanNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFushinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoJukasanNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoJukasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.NofuJigyoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableM_HtsYoteiDofuken.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NofuTorimatomeZipCode() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuTorimatomeZipCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuTorimatome() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuTorimatomeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsYoteiDofuken.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsYoteiDofuken' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsYoteiDofuken.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsYoteiDofuken.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsYoteiDofuken.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsYoteiDofuken' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofuken.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsYoteiDofuken.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace

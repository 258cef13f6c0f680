' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data

    Partial Public Class M_HtsC06DataTable
        Public ReadOnly Property JimushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoNumber
            End Get
        End Property

        Public ReadOnly Property HojinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNumber
            End Get
        End Property

        Public ReadOnly Property ShinokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinokuKbn
            End Get
        End Property

        Public ReadOnly Property TeishutsuKenzeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuKenzeiName
            End Get
        End Property

        Public ReadOnly Property TeishutsuKenzeiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuKenzeiNameKbn
            End Get
        End Property

        Public ReadOnly Property EltaxChihoKokyoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxChihoKokyoCode
            End Get
        End Property

        Public ReadOnly Property EltaxZeimuJimushoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxZeimuJimushoCode
            End Get
        End Property

        Public ReadOnly Property ShitenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddress
            End Get
        End Property

        Public ReadOnly Property ShitenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddressJigyosyoRendo
            End Get
        End Property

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

        Public ReadOnly Property TelShigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelShigai
            End Get
        End Property

        Public ReadOnly Property TelShinaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelShinai
            End Get
        End Property

        Public ReadOnly Property TelBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelBango
            End Get
        End Property

        Public ReadOnly Property TelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelKbn
            End Get
        End Property

        Public ReadOnly Property TelShigaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelShigaiRendo
            End Get
        End Property

        Public ReadOnly Property TelShinaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelShinaiRendo
            End Get
        End Property

        Public ReadOnly Property TelBangoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelBangoRendo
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

        Public ReadOnly Property KazeiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHojinZei
            End Get
        End Property

        Public ReadOnly Property BunkatsuKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKazeiGaku
            End Get
        End Property

        Public ReadOnly Property HojinZeiwariRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiwariRitsu
            End Get
        End Property

        Public ReadOnly Property HojinZeiwariRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiwariRitsuKbn
            End Get
        End Property

        Public ReadOnly Property HojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property TokuteiKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ForeignHojinKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHojinKojoGaku
            End Get
        End Property

        Public ReadOnly Property ForeignHojinKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHojinKojoGakuKbn
            End Get
        End Property

        Public ReadOnly Property KasoKeiriHojinZeiwariKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasoKeiriHojinZeiwariKojoGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiHojinZeiwariChukanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiHojinZeiwariChukanGaku
            End Get
        End Property

        Public ReadOnly Property SozeiHojinZeiwariKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSozeiHojinZeiwariKojoGaku
            End Get
        End Property

        Public ReadOnly Property NofuHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KintowariJimushoTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariJimushoTsuki
            End Get
        End Property

        Public ReadOnly Property KintowariNenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariNenGaku
            End Get
        End Property

        Public ReadOnly Property KintowariNenGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariNenGakuKbn
            End Get
        End Property

        Public ReadOnly Property KintowariNenKintowariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariNenKintowariGaku
            End Get
        End Property

        Public ReadOnly Property KintowariNenKintowariGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariNenKintowariGakuKbn
            End Get
        End Property

        Public ReadOnly Property KintowariKakuteiKintowariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariKakuteiKintowariGaku
            End Get
        End Property

        Public ReadOnly Property KintowariKakuteiKintowariChukanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariKakuteiKintowariChukanGaku
            End Get
        End Property

        Public ReadOnly Property KintowariNofuKintowariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariNofuKintowariGaku
            End Get
        End Property

        Public ReadOnly Property NofuDofukenminZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuDofukenminZei
            End Get
        End Property

        Public ReadOnly Property NofuDofukenminZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuDofukenminZeiKbn
            End Get
        End Property

        Public ReadOnly Property MikomiNofuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMikomiNofuZei
            End Get
        End Property

        Public ReadOnly Property SashihikiDofukenminZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiDofukenminZei
            End Get
        End Property

        Public ReadOnly Property TokyoSpecialKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoSpecialKazeiGaku
            End Get
        End Property

        Public ReadOnly Property TokyoSpecialKazeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoSpecialKazeiRitsu
            End Get
        End Property

        Public ReadOnly Property TokyoSpecialKazeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoSpecialKazeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property TokyoSpecialKazeiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoSpecialKazeiZei
            End Get
        End Property

        Public ReadOnly Property TokyoshichosonKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoshichosonKazeiGaku
            End Get
        End Property

        Public ReadOnly Property TokyoshichosonlKazeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoshichosonlKazeiRitsu
            End Get
        End Property

        Public ReadOnly Property TokyoshichosonlKazeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoshichosonlKazeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property TokyoshichosonlKazeiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoshichosonlKazeiZei
            End Get
        End Property

        Public ReadOnly Property ShotokuwariSogakuKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariSogakuKazeiGaku
            End Get
        End Property

        Public ReadOnly Property Shotokuwari400UnderKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari400UnderKazeiGaku
            End Get
        End Property

        Public ReadOnly Property Shotokuwari400UnderZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari400UnderZeiRitsu
            End Get
        End Property

        Public ReadOnly Property Shotokuwari400UnderZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari400UnderZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property Shotokuwari400UnderZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari400UnderZeiGaku
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800UnderKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800UnderKazeiGaku
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800UnderZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800UnderZeiRitsu
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800UnderZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800UnderZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800UnderZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800UnderZeiGaku
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800OverKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800OverKazeiGaku
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800OverZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800OverZeiRitsu
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800OverZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800OverZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property Shotokuwari800OverZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwari800OverZeiGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuwariKazeiTotalGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariKazeiTotalGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuwariZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariZeiTotal
            End Get
        End Property

        Public ReadOnly Property ShotokuwariKeigenKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariKeigenKazeiGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuwariKeigenZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariKeigenZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ShotokuwariKeigenZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariKeigenZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuwariKeigenZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariKeigenZeiGaku
            End Get
        End Property

        Public ReadOnly Property FukakachiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiSogaku
            End Get
        End Property

        Public ReadOnly Property FukakachiKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiKazeiGaku
            End Get
        End Property

        Public ReadOnly Property FukakachiZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiZeiRitsu
            End Get
        End Property

        Public ReadOnly Property FukakachiZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property FukakachiZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiZeiGaku
            End Get
        End Property

        Public ReadOnly Property ShihonSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonSogaku
            End Get
        End Property

        Public ReadOnly Property ShihonKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKazeiGaku
            End Get
        End Property

        Public ReadOnly Property ShihonZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ShihonZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property ShihonZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonZeiGaku
            End Get
        End Property

        Public ReadOnly Property ShunyuKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuKazeiGaku
            End Get
        End Property

        Public ReadOnly Property ShunyuZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuZeiRitsu
            End Get
        End Property

        Public ReadOnly Property ShunyuZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuZeiGaku
            End Get
        End Property

        Public ReadOnly Property JigyoZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZeiTotal
            End Get
        End Property

        Public ReadOnly Property JigyoTokuteiKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTokuteiKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property KasoKeiriJigyoZeiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasoKeiriJigyoZeiKojoGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiJigyoZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiJigyoZeiGaku
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiJigyoZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiJigyoZeiGaku
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiJigyoZeiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiJigyoZeiGakuKbn
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiJigyoZeiChukanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiJigyoZeiChukanGaku
            End Get
        End Property

        Public ReadOnly Property ChukanShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property ChukanFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property ChukanShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanShihonGaku
            End Get
        End Property

        Public ReadOnly Property ChukanShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanShunyuGaku
            End Get
        End Property

        Public ReadOnly Property SozeiJigyoZeiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSozeiJigyoZeiKojoGaku
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiGaku
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiShotokuwariGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiShotokuwariGakuKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiFukakachiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiFukakachiGakuKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiShihonGaku
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiShihonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiShihonGakuKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiShunyuGaku
            End Get
        End Property

        Public ReadOnly Property NofuJigyoZeiMikomiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoZeiMikomiGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiJigyoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiJigyoZei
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

        Public ReadOnly Property ShotokuwariZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuwariZeiritsuKbn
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

        Public ReadOnly Property TotalChihohojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalChihohojin
            End Get
        End Property

        Public ReadOnly Property KasokeiriKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasokeiriKojogaku
            End Get
        End Property

        Public ReadOnly Property SashihikiTokubetsuZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTokubetsuZeiGaku
            End Get
        End Property

        Public ReadOnly Property TokiChihohojinUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiChihohojinUp
            End Get
        End Property

        Public ReadOnly Property TokiChihohojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiChihohojin
            End Get
        End Property

        Public ReadOnly Property SozeiJoyakuKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSozeiJoyakuKojogaku
            End Get
        End Property

        Public ReadOnly Property NofusubekiTokubetsuzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofusubekiTokubetsuzeigaku
            End Get
        End Property

        Public ReadOnly Property MikomiNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMikomiNofuGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihiki
            End Get
        End Property

        Public ReadOnly Property ChoshuYuyoZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoshuYuyoZeiGaku
            End Get
        End Property

        Public ReadOnly Property KanpuchukanNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanpuchukanNofuGaku
            End Get
        End Property

        Public ReadOnly Property KanpuchukanNofuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanpuchukanNofuGakuKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankNameKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenNameKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYokinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYokinNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinNameKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumber
            End Get
        End Property

        Public ReadOnly Property KampuKinyuKozaNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumberKbn
            End Get
        End Property

        Public ReadOnly Property YokukiChukanShinkokuYouhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChukanShinkokuYouhi
            End Get
        End Property

        Public ReadOnly Property YokukiChukanShinkokuYouhiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChukanShinkokuYouhiKbn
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

        Public ReadOnly Property InyoShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoShurui
            End Get
        End Property

        Public ReadOnly Property InyoJigyoshoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoJigyoshoName
            End Get
        End Property

        Public ReadOnly Property InyoAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoAddress
            End Get
        End Property

        Public ReadOnly Property InyoJugyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoJugyoshaTotal
            End Get
        End Property

        Public ReadOnly Property InyoTokyoShichosonJigyoshoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoTokyoShichosonJigyoshoName
            End Get
        End Property

        Public ReadOnly Property InyoTokyoShichosonAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoTokyoShichosonAddress
            End Get
        End Property

        Public ReadOnly Property InyoTokyoShichosonJugyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoTokyoShichosonJugyoshaTotal
            End Get
        End Property

        Public ReadOnly Property BunkatsuKijunJigyoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKijunJigyoZei
            End Get
        End Property

        Public ReadOnly Property BunkatsuKijunHojinzeiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKijunHojinzeiwari
            End Get
        End Property

        Public ReadOnly Property BunkatsuKijunTokubetsukuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKijunTokubetsuku
            End Get
        End Property

        Public ReadOnly Property BunkatsuKijunShichosonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKijunShichoson
            End Get
        End Property

        Public ReadOnly Property NofuTodofukenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTodofukenCode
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
    End Class

    Partial Public Class M_HtsC06Row
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsC06.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsC06.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HojinNameKbnColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsC06.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HojinFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.DaihyoshaNameColumn)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableM_HtsC06.DaihyoshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.DaihyoshaNameKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsC06.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsC06.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriSekininshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KeiriSekininshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KeiriSekininshaFuriganaKbnColumn)
        End Function

        Public Function IsJigyoShumokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.JigyoShumokuColumn)
        End Function

        Public Sub SetJigyoShumokuNull()
            Me(Me.tableM_HtsC06.JigyoShumokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoShumokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.JigyoShumokuKbnColumn)
        End Function

        Public Sub SetKazeiHojinZeiNull()
            Me(Me.tableM_HtsC06.KazeiHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBunkatsuKazeiGakuNull()
            Me(Me.tableM_HtsC06.BunkatsuKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06.HojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKifuKojoGakuNull()
            Me(Me.tableM_HtsC06.TokuteiKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForeignShotokuKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ForeignShotokuKojoGakuColumn)
        End Function

        Public Sub SetForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsC06.ForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignHojinKojoGakuNull()
            Me(Me.tableM_HtsC06.ForeignHojinKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKasoKeiriHojinZeiwariKojoGakuNull()
            Me(Me.tableM_HtsC06.KasoKeiriHojinZeiwariKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06.SashihikiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiHojinZeiwariChukanGakuNull()
            Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariChukanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiHojinZeiwariKojoGakuNull()
            Me(Me.tableM_HtsC06.SozeiHojinZeiwariKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06.NofuHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintowariJimushoTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KintowariJimushoTsukiColumn)
        End Function

        Public Sub SetKintowariNenKintowariGakuNull()
            Me(Me.tableM_HtsC06.KintowariNenKintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintowariKakuteiKintowariGakuNull()
            Me(Me.tableM_HtsC06.KintowariKakuteiKintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintowariKakuteiKintowariChukanGakuNull()
            Me(Me.tableM_HtsC06.KintowariKakuteiKintowariChukanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintowariNofuKintowariGakuNull()
            Me(Me.tableM_HtsC06.KintowariNofuKintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuDofukenminZeiNull()
            Me(Me.tableM_HtsC06.NofuDofukenminZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMikomiNofuZeiNull()
            Me(Me.tableM_HtsC06.MikomiNofuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiDofukenminZeiNull()
            Me(Me.tableM_HtsC06.SashihikiDofukenminZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoSpecialKazeiGakuNull()
            Me(Me.tableM_HtsC06.TokyoSpecialKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoSpecialKazeiZeiNull()
            Me(Me.tableM_HtsC06.TokyoSpecialKazeiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoshichosonKazeiGakuNull()
            Me(Me.tableM_HtsC06.TokyoshichosonKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoshichosonlKazeiZeiNull()
            Me(Me.tableM_HtsC06.TokyoshichosonlKazeiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwari400UnderKazeiGakuNull()
            Me(Me.tableM_HtsC06.Shotokuwari400UnderKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwari400UnderZeiGakuNull()
            Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwari800UnderKazeiGakuNull()
            Me(Me.tableM_HtsC06.Shotokuwari800UnderKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwari800UnderZeiGakuNull()
            Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwari800OverKazeiGakuNull()
            Me(Me.tableM_HtsC06.Shotokuwari800OverKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwari800OverZeiGakuNull()
            Me(Me.tableM_HtsC06.Shotokuwari800OverZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariKazeiTotalGakuNull()
            Me(Me.tableM_HtsC06.ShotokuwariKazeiTotalGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariZeiTotalNull()
            Me(Me.tableM_HtsC06.ShotokuwariZeiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariKeigenKazeiGakuNull()
            Me(Me.tableM_HtsC06.ShotokuwariKeigenKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariKeigenZeiGakuNull()
            Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShunyuZeiGakuNull()
            Me(Me.tableM_HtsC06.ShunyuZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoZeiTotalNull()
            Me(Me.tableM_HtsC06.JigyoZeiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTokuteiKifuKojoGakuNull()
            Me(Me.tableM_HtsC06.JigyoTokuteiKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKasoKeiriJigyoZeiKojoGakuNull()
            Me(Me.tableM_HtsC06.KasoKeiriJigyoZeiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiJigyoZeiGakuNull()
            Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiJigyoZeiChukanGakuNull()
            Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiChukanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChukanShotokuwariGakuNull()
            Me(Me.tableM_HtsC06.ChukanShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChukanFukakachiGakuNull()
            Me(Me.tableM_HtsC06.ChukanFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChukanShihonGakuNull()
            Me(Me.tableM_HtsC06.ChukanShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChukanShunyuGakuNull()
            Me(Me.tableM_HtsC06.ChukanShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiJigyoZeiKojoGakuNull()
            Me(Me.tableM_HtsC06.SozeiJigyoZeiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiGakuNull()
            Me(Me.tableM_HtsC06.NofuJigyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiShotokuwariGakuNull()
            Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiFukakachiGakuNull()
            Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiShihonGakuNull()
            Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiShunyuGakuNull()
            Me(Me.tableM_HtsC06.NofuJigyoZeiShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiMikomiGakuNull()
            Me(Me.tableM_HtsC06.NofuJigyoZeiMikomiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiJigyoZeiNull()
            Me(Me.tableM_HtsC06.SashihikiJigyoZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShotokuwariKazeiColumn)
        End Function

        Public Sub SetShotokuwariKazeiNull()
            Me(Me.tableM_HtsC06.ShotokuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariZeiritsuNull()
            Me(Me.tableM_HtsC06.ShotokuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShotokuwariZeigakuColumn)
        End Function

        Public Function IsShunyuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShunyuwariKazeiColumn)
        End Function

        Public Sub SetShunyuwariKazeiNull()
            Me(Me.tableM_HtsC06.ShunyuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShunyuwariZeiritsuNull()
            Me(Me.tableM_HtsC06.ShunyuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShunyuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShunyuwariZeigakuColumn)
        End Function

        Public Function IsKasokeiriKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KasokeiriKojogakuColumn)
        End Function

        Public Sub SetKasokeiriKojogakuNull()
            Me(Me.tableM_HtsC06.KasokeiriKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiChihohojinUpNull()
            Me(Me.tableM_HtsC06.TokiChihohojinUpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiChihohojinNull()
            Me(Me.tableM_HtsC06.TokiChihohojinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiJoyakuKojogakuNull()
            Me(Me.tableM_HtsC06.SozeiJoyakuKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofusubekiTokubetsuzeigakuNull()
            Me(Me.tableM_HtsC06.NofusubekiTokubetsuzeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMikomiNofuGakuNull()
            Me(Me.tableM_HtsC06.MikomiNofuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiNull()
            Me(Me.tableM_HtsC06.SashihikiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChoshuYuyoZeiGakuNull()
            Me(Me.tableM_HtsC06.ChoshuYuyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKanpuchukanNofuGakuNull()
            Me(Me.tableM_HtsC06.KanpuchukanNofuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuBankNameColumn)
        End Function

        Public Sub SetKampuKinyuBankNameNull()
            Me(Me.tableM_HtsC06.KampuKinyuBankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuBankNameKbnColumn)
        End Function

        Public Function IsKampuKinyuShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuShitenNameColumn)
        End Function

        Public Sub SetKampuKinyuShitenNameNull()
            Me(Me.tableM_HtsC06.KampuKinyuShitenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuShitenNameKbnColumn)
        End Function

        Public Function IsKampuKinyuYokinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuYokinNameKbnColumn)
        End Function

        Public Function IsKampuKinyuKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuKozaNumberColumn)
        End Function

        Public Sub SetKampuKinyuKozaNumberNull()
            Me(Me.tableM_HtsC06.KampuKinyuKozaNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuKozaNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KampuKinyuKozaNumberKbnColumn)
        End Function

        Public Function IsKanyoZeirishiTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KanyoZeirishiTelColumn)
        End Function

        Public Function IsKanyoZeirishiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.KanyoZeirishiTelKbnColumn)
        End Function

        Public Sub SetNofuShoriJikoNull()
            Me(Me.tableM_HtsC06.NofuShoriJikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuHojinzeiNull()
            Me(Me.tableM_HtsC06.NofudofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuKintowariNull()
            Me(Me.tableM_HtsC06.NofudofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuEntaikinNull()
            Me(Me.tableM_HtsC06.NofudofuEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuTotalNull()
            Me(Me.tableM_HtsC06.NofudofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShotokuwariNull()
            Me(Me.tableM_HtsC06.NofuJigyoShotokuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFukakatiwariNull()
            Me(Me.tableM_HtsC06.NofuJigyoFukakatiwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShihonwariNull()
            Me(Me.tableM_HtsC06.NofuJigyoShihonwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShunyuwariNull()
            Me(Me.tableM_HtsC06.NofuJigyoShunyuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoChihohojintokubetsuNull()
            Me(Me.tableM_HtsC06.NofuJigyoChihohojintokubetsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoEntaikinNull()
            Me(Me.tableM_HtsC06.NofuJigyoEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoKashoshinkokuKasanNull()
            Me(Me.tableM_HtsC06.NofuJigyoKashoshinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFushinkokuKasanNull()
            Me(Me.tableM_HtsC06.NofuJigyoFushinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoJukasanNull()
            Me(Me.tableM_HtsC06.NofuJigyoJukasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoTotalNull()
            Me(Me.tableM_HtsC06.NofuJigyoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableM_HtsC06.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace

' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data

    Partial Public Class M_HtsC06Sono2DataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Public ReadOnly Property TodofukenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenCode
            End Get
        End Property

        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property

        Public ReadOnly Property ChohyoSakuseiAutoHandanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoSakuseiAutoHandanKbn
            End Get
        End Property

        Public ReadOnly Property ChohyoSakuseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoSakuseiKbn
            End Get
        End Property

        Public ReadOnly Property SeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiriNumber
            End Get
        End Property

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

        Public ReadOnly Property D1ShotokuwariSogakuKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariSogakuKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari400UnderKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari400UnderKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari400UnderZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari400UnderZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari400UnderZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari400UnderZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari400UnderZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari400UnderZeiGaku
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800UnderKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800UnderKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800UnderZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800UnderZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800UnderZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800UnderZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800UnderZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800UnderZeiGaku
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800OverKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800OverKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800OverZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800OverZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800OverZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800OverZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D1Shotokuwari800OverZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Shotokuwari800OverZeiGaku
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariKazeiTotalGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariKazeiTotalGaku
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariZeiTotal
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariKeigenKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariKeigenKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariKeigenZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariKeigenZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariKeigenZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariKeigenZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariKeigenZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariKeigenZeiGaku
            End Get
        End Property

        Public ReadOnly Property D1FukakachiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiSogaku
            End Get
        End Property

        Public ReadOnly Property D1FukakachiKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1FukakachiZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D1FukakachiZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D1FukakachiZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiZeiGaku
            End Get
        End Property

        Public ReadOnly Property D1ShihonSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonSogaku
            End Get
        End Property

        Public ReadOnly Property D1ShihonKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D1ShihonZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D1ShihonZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D1ShihonZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonZeiGaku
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariSogaku
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariZeiGaku
            End Get
        End Property

        Public ReadOnly Property D3FukakachiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiSogaku
            End Get
        End Property

        Public ReadOnly Property D3FukakachiKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D3FukakachiZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D3FukakachiZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D3FukakachiZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiZeiGaku
            End Get
        End Property

        Public ReadOnly Property D3ShihonSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonSogaku
            End Get
        End Property

        Public ReadOnly Property D3ShihonKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D3ShihonZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D3ShihonZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D3ShihonZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonZeiGaku
            End Get
        End Property

        Public ReadOnly Property D3ShunyuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuSogaku
            End Get
        End Property

        Public ReadOnly Property D3ShunyuKazeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuKazeiGaku
            End Get
        End Property

        Public ReadOnly Property D3ShunyuZeiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuZeiRitsu
            End Get
        End Property

        Public ReadOnly Property D3ShunyuZeiRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuZeiRitsuKbn
            End Get
        End Property

        Public ReadOnly Property D3ShunyuZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuZeiGaku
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

        Public ReadOnly Property D1ChukanShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ChukanShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property D1ChukanFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ChukanFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property D1ChukanShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ChukanShihonGaku
            End Get
        End Property

        Public ReadOnly Property D1ChukanShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ChukanShunyuGaku
            End Get
        End Property

        Public ReadOnly Property D3ChukanShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ChukanShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property D3ChukanFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ChukanFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property D3ChukanShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ChukanShihonGaku
            End Get
        End Property

        Public ReadOnly Property D3ChukanShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ChukanShunyuGaku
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

        Public ReadOnly Property D1NofuJigyoZeiShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShotokuwariGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShotokuwariGakuKbn
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiFukakachiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiFukakachiGakuKbn
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShihonGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShihonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShihonGakuKbn
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShunyuGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShunyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShunyuGakuKbn
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShotokuwariGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShotokuwariGakuKbn
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiFukakachiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiFukakachiGakuKbn
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShihonGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShihonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShihonGakuKbn
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShunyuGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShunyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShunyuGakuKbn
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

        Public ReadOnly Property ShunyuwariZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuwariZeiritsuKbn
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06Sono2Row
            Get
                Return CType(Me.Rows(index),M_HtsC06Sono2Row)
            End Get
        End Property

        Public Sub AddM_HtsC06Sono2Row(ByVal row As M_HtsC06Sono2Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsC06Sono2Row
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsC06Sono2.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TodofukenNameColumn)
        End Function

        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsC06Sono2.TodofukenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChohyoSakuseiAutoHandanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ChohyoSakuseiAutoHandanKbnColumn)
        End Function

        Public Sub SetChohyoSakuseiAutoHandanKbnNull()
            Me(Me.tableM_HtsC06Sono2.ChohyoSakuseiAutoHandanKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChohyoSakuseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ChohyoSakuseiKbnColumn)
        End Function

        Public Sub SetChohyoSakuseiKbnNull()
            Me(Me.tableM_HtsC06Sono2.ChohyoSakuseiKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.SeiriNumberColumn)
        End Function

        Public Sub SetSeiriNumberNull()
            Me(Me.tableM_HtsC06Sono2.SeiriNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.JimushoNumberColumn)
        End Function

        Public Sub SetJimushoNumberNull()
            Me(Me.tableM_HtsC06Sono2.JimushoNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HojinNumberColumn)
        End Function

        Public Sub SetHojinNumberNull()
            Me(Me.tableM_HtsC06Sono2.HojinNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShinokuKbnColumn)
        End Function

        Public Sub SetShinokuKbnNull()
            Me(Me.tableM_HtsC06Sono2.ShinokuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuKenzeiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TeishutsuKenzeiNameColumn)
        End Function

        Public Sub SetTeishutsuKenzeiNameNull()
            Me(Me.tableM_HtsC06Sono2.TeishutsuKenzeiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuKenzeiNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TeishutsuKenzeiNameKbnColumn)
        End Function

        Public Sub SetTeishutsuKenzeiNameKbnNull()
            Me(Me.tableM_HtsC06Sono2.TeishutsuKenzeiNameKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxChihoKokyoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.EltaxChihoKokyoCodeColumn)
        End Function

        Public Sub SetEltaxChihoKokyoCodeNull()
            Me(Me.tableM_HtsC06Sono2.EltaxChihoKokyoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxZeimuJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.EltaxZeimuJimushoCodeColumn)
        End Function

        Public Sub SetEltaxZeimuJimushoCodeNull()
            Me(Me.tableM_HtsC06Sono2.EltaxZeimuJimushoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShitenAddressColumn)
        End Function

        Public Sub SetShitenAddressNull()
            Me(Me.tableM_HtsC06Sono2.ShitenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShitenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetShitenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC06Sono2.ShitenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShitenAddressKbnColumn)
        End Function

        Public Sub SetShitenAddressKbnNull()
            Me(Me.tableM_HtsC06Sono2.ShitenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HontenAddressColumn)
        End Function

        Public Sub SetHontenAddressNull()
            Me(Me.tableM_HtsC06Sono2.HontenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HontenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetHontenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC06Sono2.HontenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HontenAddressKbnColumn)
        End Function

        Public Sub SetHontenAddressKbnNull()
            Me(Me.tableM_HtsC06Sono2.HontenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelShigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TelShigaiColumn)
        End Function

        Public Sub SetTelShigaiNull()
            Me(Me.tableM_HtsC06Sono2.TelShigaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelShinaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TelShinaiColumn)
        End Function

        Public Sub SetTelShinaiNull()
            Me(Me.tableM_HtsC06Sono2.TelShinaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelBangoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TelBangoColumn)
        End Function

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsC06Sono2.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HojinNameKbnColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsC06Sono2.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.HojinFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.DaihyoshaNameColumn)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableM_HtsC06Sono2.DaihyoshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.DaihyoshaNameKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriSekininshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KeiriSekininshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaKbnColumn)
        End Function

        Public Function IsJigyoShumokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.JigyoShumokuColumn)
        End Function

        Public Sub SetJigyoShumokuNull()
            Me(Me.tableM_HtsC06Sono2.JigyoShumokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoShumokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.JigyoShumokuKbnColumn)
        End Function

        Public Sub SetKazeiHojinZeiNull()
            Me(Me.tableM_HtsC06Sono2.KazeiHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBunkatsuKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.BunkatsuKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.HojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKifuKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.TokuteiKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForeignShotokuKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ForeignShotokuKojoGakuColumn)
        End Function

        Public Sub SetForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.ForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignHojinKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKasoKeiriHojinZeiwariKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.KasoKeiriHojinZeiwariKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.SashihikiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiHojinZeiwariChukanGakuNull()
            Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariChukanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiHojinZeiwariKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.SozeiHojinZeiwariKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.NofuHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintowariJimushoTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KintowariJimushoTsukiColumn)
        End Function

        Public Sub SetKintowariNenKintowariGakuNull()
            Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintowariKakuteiKintowariGakuNull()
            Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintowariKakuteiKintowariChukanGakuNull()
            Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariChukanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintowariNofuKintowariGakuNull()
            Me(Me.tableM_HtsC06Sono2.KintowariNofuKintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuDofukenminZeiNull()
            Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMikomiNofuZeiNull()
            Me(Me.tableM_HtsC06Sono2.MikomiNofuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiDofukenminZeiNull()
            Me(Me.tableM_HtsC06Sono2.SashihikiDofukenminZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoSpecialKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoSpecialKazeiZeiNull()
            Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoshichosonKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.TokyoshichosonKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokyoshichosonlKazeiZeiNull()
            Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1Shotokuwari400UnderKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1Shotokuwari400UnderZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1Shotokuwari800UnderKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1Shotokuwari800UnderZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1Shotokuwari800OverKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1Shotokuwari800OverZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShotokuwariKazeiTotalGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKazeiTotalGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShotokuwariZeiTotalNull()
            Me(Me.tableM_HtsC06Sono2.D1ShotokuwariZeiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShotokuwariKeigenKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShotokuwariKeigenZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1FukakachiSogakuNull()
            Me(Me.tableM_HtsC06Sono2.D1FukakachiSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1FukakachiKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1FukakachiKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1FukakachiZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShihonSogakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ShihonSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShihonKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ShihonKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ShihonZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ShihonZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3FukakachiSogakuNull()
            Me(Me.tableM_HtsC06Sono2.D3FukakachiSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3FukakachiKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3FukakachiKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3FukakachiZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ShihonSogakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ShihonSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ShihonKazeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ShihonKazeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ShihonZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ShihonZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoZeiTotalNull()
            Me(Me.tableM_HtsC06Sono2.JigyoZeiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTokuteiKifuKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.JigyoTokuteiKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKasoKeiriJigyoZeiKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.KasoKeiriJigyoZeiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiJigyoZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiJigyoZeiChukanGakuNull()
            Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiChukanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ChukanShotokuwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ChukanShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ChukanFukakachiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ChukanFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1ChukanShihonGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1ChukanShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ChukanShotokuwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ChukanShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ChukanFukakachiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ChukanFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ChukanShihonGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ChukanShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3ChukanShunyuGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3ChukanShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiJigyoZeiKojoGakuNull()
            Me(Me.tableM_HtsC06Sono2.SozeiJigyoZeiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1NofuJigyoZeiShotokuwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1NofuJigyoZeiFukakachiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1NofuJigyoZeiShihonGakuNull()
            Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiShotokuwariGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiFukakachiGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiShihonGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiShunyuGakuNull()
            Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoZeiMikomiGakuNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiMikomiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiJigyoZeiNull()
            Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShotokuwariKazeiColumn)
        End Function

        Public Sub SetShotokuwariKazeiNull()
            Me(Me.tableM_HtsC06Sono2.ShotokuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuwariZeiritsuNull()
            Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShotokuwariZeigakuColumn)
        End Function

        Public Function IsShunyuwariKazeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShunyuwariKazeiColumn)
        End Function

        Public Sub SetShunyuwariKazeiNull()
            Me(Me.tableM_HtsC06Sono2.ShunyuwariKazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShunyuwariZeiritsuNull()
            Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShunyuwariZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.ShunyuwariZeigakuColumn)
        End Function

        Public Function IsKasokeiriKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KasokeiriKojogakuColumn)
        End Function

        Public Sub SetKasokeiriKojogakuNull()
            Me(Me.tableM_HtsC06Sono2.KasokeiriKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiChihohojinUpNull()
            Me(Me.tableM_HtsC06Sono2.TokiChihohojinUpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiChihohojinNull()
            Me(Me.tableM_HtsC06Sono2.TokiChihohojinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiJoyakuKojogakuNull()
            Me(Me.tableM_HtsC06Sono2.SozeiJoyakuKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofusubekiTokubetsuzeigakuNull()
            Me(Me.tableM_HtsC06Sono2.NofusubekiTokubetsuzeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMikomiNofuGakuNull()
            Me(Me.tableM_HtsC06Sono2.MikomiNofuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiNull()
            Me(Me.tableM_HtsC06Sono2.SashihikiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChoshuYuyoZeiGakuNull()
            Me(Me.tableM_HtsC06Sono2.ChoshuYuyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKanpuchukanNofuGakuNull()
            Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuBankNameColumn)
        End Function

        Public Sub SetKampuKinyuBankNameNull()
            Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuBankNameKbnColumn)
        End Function

        Public Function IsKampuKinyuShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameColumn)
        End Function

        Public Sub SetKampuKinyuShitenNameNull()
            Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameKbnColumn)
        End Function

        Public Function IsKampuKinyuYokinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameKbnColumn)
        End Function

        Public Function IsKampuKinyuKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberColumn)
        End Function

        Public Sub SetKampuKinyuKozaNumberNull()
            Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuKozaNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberKbnColumn)
        End Function

        Public Function IsKanyoZeirishiTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KanyoZeirishiTelColumn)
        End Function

        Public Function IsKanyoZeirishiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.KanyoZeirishiTelKbnColumn)
        End Function

        Public Sub SetNofuShoriJikoNull()
            Me(Me.tableM_HtsC06Sono2.NofuShoriJikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuHojinzeiNull()
            Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuKintowariNull()
            Me(Me.tableM_HtsC06Sono2.NofudofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuEntaikinNull()
            Me(Me.tableM_HtsC06Sono2.NofudofuEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuTotalNull()
            Me(Me.tableM_HtsC06Sono2.NofudofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShotokuwariNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFukakatiwariNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShihonwariNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShunyuwariNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoChihohojintokubetsuNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoEntaikinNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoKashoshinkokuKasanNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoKashoshinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFushinkokuKasanNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoFushinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoJukasanNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoJukasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NofuJigyoTotal() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoTotalColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Sub SetNofuJigyoTotalNull()
            Me(Me.tableM_HtsC06Sono2.NofuJigyoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Total() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TotalColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TotalColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableM_HtsC06Sono2.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property KazeiJimusho() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KazeiJimushoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuBankName() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuBankNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuShitenName() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuShitenNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuTorimatomeZipCode() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuTorimatomeZipCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuTorimatome() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuTorimatomeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC06Sono2.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsC06Sono2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06Sono2.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06Sono2.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC06Sono2.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsC06Sono2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06Sono2.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06Sono2.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06Sono2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddM_HtsC06Sono2Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal TodofukenCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal ChohyoSakuseiAutoHandanKbn As String,  _
                    ByVal ChohyoSakuseiKbn As Boolean,  _
                    ByVal SeiriNumber As String,  _
                    ByVal JimushoNumber As String,  _
                    ByVal HojinNumber As String,  _
                    ByVal ShinokuKbn As String,  _
                    ByVal TeishutsuKenzeiName As String,  _
                    ByVal TeishutsuKenzeiNameKbn As Boolean,  _
                    ByVal EltaxChihoKokyoCode As String,  _
                    ByVal EltaxZeimuJimushoCode As String,  _
                    ByVal ShitenAddress As String,  _
                    ByVal ShitenAddressJigyosyoRendo As String,  _
                    ByVal ShitenAddressKbn As Boolean,  _
                    ByVal HontenAddress As String,  _
                    ByVal HontenAddressJigyosyoRendo As String,  _
                    ByVal HontenAddressKbn As Boolean,  _
                    ByVal TelShigai As String,  _
                    ByVal TelShinai As String,  _
                    ByVal TelBango As String,  _
                    ByVal TelKbn As Boolean,  _
                    ByVal TelShigaiRendo As String,  _
                    ByVal TelShinaiRendo As String,  _
                    ByVal TelBangoRendo As String,  _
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
                    ByVal KazeiHojinZei As Decimal,  _
                    ByVal BunkatsuKazeiGaku As Decimal,  _
                    ByVal HojinZeiwariRitsu As Decimal,  _
                    ByVal HojinZeiwariRitsuKbn As Boolean,  _
                    ByVal HojinZeiwariGaku As Decimal,  _
                    ByVal TokuteiKifuKojoGaku As Decimal,  _
                    ByVal ForeignShotokuKojoGaku As Decimal,  _
                    ByVal ForeignHojinKojoGaku As Decimal,  _
                    ByVal ForeignHojinKojoGakuKbn As Boolean,  _
                    ByVal KasoKeiriHojinZeiwariKojoGaku As Decimal,  _
                    ByVal SashihikiHojinZeiwariGaku As Decimal,  _
                    ByVal KakuteiToukiHojinZeiwariGaku As Decimal,  _
                    ByVal KakuteiToukiHojinZeiwariChukanGaku As Decimal,  _
                    ByVal SozeiHojinZeiwariKojoGaku As Decimal,  _
                    ByVal NofuHojinZeiwariGaku As Decimal,  _
                    ByVal KintowariJimushoTsuki As Integer,  _
                    ByVal KintowariNenGaku As Decimal,  _
                    ByVal KintowariNenGakuKbn As Boolean,  _
                    ByVal KintowariNenKintowariGaku As Decimal,  _
                    ByVal KintowariNenKintowariGakuKbn As Boolean,  _
                    ByVal KintowariKakuteiKintowariGaku As Decimal,  _
                    ByVal KintowariKakuteiKintowariChukanGaku As Decimal,  _
                    ByVal KintowariNofuKintowariGaku As Decimal,  _
                    ByVal NofuDofukenminZei As Decimal,  _
                    ByVal NofuDofukenminZeiKbn As Boolean,  _
                    ByVal MikomiNofuZei As Decimal,  _
                    ByVal SashihikiDofukenminZei As Decimal,  _
                    ByVal TokyoSpecialKazeiGaku As Decimal,  _
                    ByVal TokyoSpecialKazeiRitsu As Decimal,  _
                    ByVal TokyoSpecialKazeiRitsuKbn As Boolean,  _
                    ByVal TokyoSpecialKazeiZei As Decimal,  _
                    ByVal TokyoshichosonKazeiGaku As Decimal,  _
                    ByVal TokyoshichosonlKazeiRitsu As Decimal,  _
                    ByVal TokyoshichosonlKazeiRitsuKbn As Boolean,  _
                    ByVal TokyoshichosonlKazeiZei As Decimal,  _
                    ByVal D1ShotokuwariSogakuKazeiGaku As Decimal,  _
                    ByVal D1Shotokuwari400UnderKazeiGaku As Decimal,  _
                    ByVal D1Shotokuwari400UnderZeiRitsu As Decimal,  _
                    ByVal D1Shotokuwari400UnderZeiRitsuKbn As Boolean,  _
                    ByVal D1Shotokuwari400UnderZeiGaku As Decimal,  _
                    ByVal D1Shotokuwari800UnderKazeiGaku As Decimal,  _
                    ByVal D1Shotokuwari800UnderZeiRitsu As Decimal,  _
                    ByVal D1Shotokuwari800UnderZeiRitsuKbn As Boolean,  _
                    ByVal D1Shotokuwari800UnderZeiGaku As Decimal,  _
                    ByVal D1Shotokuwari800OverKazeiGaku As Decimal,  _
                    ByVal D1Shotokuwari800OverZeiRitsu As Decimal,  _
                    ByVal D1Shotokuwari800OverZeiRitsuKbn As Boolean,  _
                    ByVal D1Shotokuwari800OverZeiGaku As Decimal,  _
                    ByVal D1ShotokuwariKazeiTotalGaku As Decimal,  _
                    ByVal D1ShotokuwariZeiTotal As Decimal,  _
                    ByVal D1ShotokuwariKeigenKazeiGaku As Decimal,  _
                    ByVal D1ShotokuwariKeigenZeiRitsu As Decimal,  _
                    ByVal D1ShotokuwariKeigenZeiRitsuKbn As Boolean,  _
                    ByVal D1ShotokuwariKeigenZeiGaku As Decimal,  _
                    ByVal D1FukakachiSogaku As Decimal,  _
                    ByVal D1FukakachiKazeiGaku As Decimal,  _
                    ByVal D1FukakachiZeiRitsu As Decimal,  _
                    ByVal D1FukakachiZeiRitsuKbn As Boolean,  _
                    ByVal D1FukakachiZeiGaku As Decimal,  _
                    ByVal D1ShihonSogaku As Decimal,  _
                    ByVal D1ShihonKazeiGaku As Decimal,  _
                    ByVal D1ShihonZeiRitsu As Decimal,  _
                    ByVal D1ShihonZeiRitsuKbn As Boolean,  _
                    ByVal D1ShihonZeiGaku As Decimal,  _
                    ByVal D3ShotokuwariSogaku As Decimal,  _
                    ByVal D3ShotokuwariKazeiGaku As Decimal,  _
                    ByVal D3ShotokuwariZeiRitsu As Decimal,  _
                    ByVal D3ShotokuwariZeiRitsuKbn As Boolean,  _
                    ByVal D3ShotokuwariZeiGaku As Decimal,  _
                    ByVal D3FukakachiSogaku As Decimal,  _
                    ByVal D3FukakachiKazeiGaku As Decimal,  _
                    ByVal D3FukakachiZeiRitsu As Decimal,  _
                    ByVal D3FukakachiZeiRitsuKbn As Boolean,  _
                    ByVal D3FukakachiZeiGaku As Decimal,  _
                    ByVal D3ShihonSogaku As Decimal,  _
                    ByVal D3ShihonKazeiGaku As Decimal,  _
                    ByVal D3ShihonZeiRitsu As Decimal,  _
                    ByVal D3ShihonZeiRitsuKbn As Boolean,  _
                    ByVal D3ShihonZeiGaku As Decimal,  _
                    ByVal D3ShunyuSogaku As Decimal,  _
                    ByVal D3ShunyuKazeiGaku As Decimal,  _
                    ByVal D3ShunyuZeiRitsu As Decimal,  _
                    ByVal D3ShunyuZeiRitsuKbn As Boolean,  _
                    ByVal D3ShunyuZeiGaku As Decimal,  _
                    ByVal JigyoZeiTotal As Decimal,  _
                    ByVal JigyoTokuteiKifuKojoGaku As Decimal,  _
                    ByVal KasoKeiriJigyoZeiKojoGaku As Decimal,  _
                    ByVal SashihikiJigyoZeiGaku As Decimal,  _
                    ByVal KakuteiToukiJigyoZeiGaku As Decimal,  _
                    ByVal KakuteiToukiJigyoZeiGakuKbn As Boolean,  _
                    ByVal KakuteiToukiJigyoZeiChukanGaku As Decimal,  _
                    ByVal D1ChukanShotokuwariGaku As Decimal,  _
                    ByVal D1ChukanFukakachiGaku As Decimal,  _
                    ByVal D1ChukanShihonGaku As Decimal,  _
                    ByVal D1ChukanShunyuGaku As Decimal,  _
                    ByVal D3ChukanShotokuwariGaku As Decimal,  _
                    ByVal D3ChukanFukakachiGaku As Decimal,  _
                    ByVal D3ChukanShihonGaku As Decimal,  _
                    ByVal D3ChukanShunyuGaku As Decimal,  _
                    ByVal SozeiJigyoZeiKojoGaku As Decimal,  _
                    ByVal NofuJigyoZeiGaku As Decimal,  _
                    ByVal D1NofuJigyoZeiShotokuwariGaku As Decimal,  _
                    ByVal D1NofuJigyoZeiShotokuwariGakuKbn As Boolean,  _
                    ByVal D1NofuJigyoZeiFukakachiGaku As Decimal,  _
                    ByVal D1NofuJigyoZeiFukakachiGakuKbn As Boolean,  _
                    ByVal D1NofuJigyoZeiShihonGaku As Decimal,  _
                    ByVal D1NofuJigyoZeiShihonGakuKbn As Boolean,  _
                    ByVal D1NofuJigyoZeiShunyuGaku As Decimal,  _
                    ByVal D1NofuJigyoZeiShunyuGakuKbn As Boolean,  _
                    ByVal D3NofuJigyoZeiShotokuwariGaku As Decimal,  _
                    ByVal D3NofuJigyoZeiShotokuwariGakuKbn As Boolean,  _
                    ByVal D3NofuJigyoZeiFukakachiGaku As Decimal,  _
                    ByVal D3NofuJigyoZeiFukakachiGakuKbn As Boolean,  _
                    ByVal D3NofuJigyoZeiShihonGaku As Decimal,  _
                    ByVal D3NofuJigyoZeiShihonGakuKbn As Boolean,  _
                    ByVal D3NofuJigyoZeiShunyuGaku As Decimal,  _
                    ByVal D3NofuJigyoZeiShunyuGakuKbn As Boolean,  _
                    ByVal NofuJigyoZeiMikomiGaku As Decimal,  _
                    ByVal SashihikiJigyoZei As Decimal,  _
                    ByVal ShotokuwariKazei As Decimal,  _
                    ByVal ShotokuwariZeiritsu As Decimal,  _
                    ByVal ShotokuwariZeiritsuKbn As Boolean,  _
                    ByVal ShotokuwariZeigaku As Decimal,  _
                    ByVal ShunyuwariKazei As Decimal,  _
                    ByVal ShunyuwariZeiritsu As Decimal,  _
                    ByVal ShunyuwariZeiritsuKbn As Boolean,  _
                    ByVal ShunyuwariZeigaku As Decimal,  _
                    ByVal TotalChihohojin As Decimal,  _
                    ByVal KasokeiriKojogaku As Decimal,  _
                    ByVal SashihikiTokubetsuZeiGaku As Decimal,  _
                    ByVal TokiChihohojinUp As Decimal,  _
                    ByVal TokiChihohojin As Decimal,  _
                    ByVal SozeiJoyakuKojogaku As Decimal,  _
                    ByVal NofusubekiTokubetsuzeigaku As Decimal,  _
                    ByVal MikomiNofuGaku As Decimal,  _
                    ByVal Sashihiki As Decimal,  _
                    ByVal ChoshuYuyoZeiGaku As Decimal,  _
                    ByVal KanpuchukanNofuGaku As Decimal,  _
                    ByVal KanpuchukanNofuGakuKbn As Boolean,  _
                    ByVal KampuKinyuBankName As String,  _
                    ByVal KampuKinyuBankNameKbn As Boolean,  _
                    ByVal KampuKinyuShitenName As String,  _
                    ByVal KampuKinyuShitenNameKbn As Boolean,  _
                    ByVal KampuKinyuYokinName As String,  _
                    ByVal KampuKinyuYokinNameKbn As Boolean,  _
                    ByVal KampuKinyuKozaNumber As String,  _
                    ByVal KampuKinyuKozaNumberKbn As Boolean,  _
                    ByVal YokukiChukanShinkokuYouhi As Boolean,  _
                    ByVal YokukiChukanShinkokuYouhiKbn As Boolean,  _
                    ByVal HtsJimushoName As String,  _
                    ByVal HtsJimushoNameKbn As Boolean,  _
                    ByVal KanyoZeirishiName As String,  _
                    ByVal KanyoZeirishiNameKbn As Boolean,  _
                    ByVal KanyoZeirishiTel As String,  _
                    ByVal KanyoZeirishiTelKbn As Boolean,  _
                    ByVal InyoShurui As String,  _
                    ByVal InyoJigyoshoName As String,  _
                    ByVal InyoAddress As String,  _
                    ByVal InyoJugyoshaTotal As Decimal,  _
                    ByVal InyoTokyoShichosonJigyoshoName As String,  _
                    ByVal InyoTokyoShichosonAddress As String,  _
                    ByVal InyoTokyoShichosonJugyoshaTotal As Decimal,  _
                    ByVal BunkatsuKijunJigyoZei As Decimal,  _
                    ByVal BunkatsuKijunHojinzeiwari As Decimal,  _
                    ByVal BunkatsuKijunTokubetsuku As Decimal,  _
                    ByVal BunkatsuKijunShichoson As Decimal,  _
                    ByVal NofuTodofukenCode As String,  _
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
                    ByVal LastUpdateTime As Date) As M_HtsC06Sono2Row
            Dim rowM_HtsC06Sono2Row As M_HtsC06Sono2Row = CType(Me.NewRow,M_HtsC06Sono2Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TodofukenCode, TodofukenName, ChohyoSakuseiAutoHandanKbn, ChohyoSakuseiKbn, SeiriNumber, JimushoNumber, HojinNumber, ShinokuKbn, TeishutsuKenzeiName, TeishutsuKenzeiNameKbn, EltaxChihoKokyoCode, EltaxZeimuJimushoCode, ShitenAddress, ShitenAddressJigyosyoRendo, ShitenAddressKbn, HontenAddress, HontenAddressJigyosyoRendo, HontenAddressKbn, TelShigai, TelShinai, TelBango, TelKbn, TelShigaiRendo, TelShinaiRendo, TelBangoRendo, HojinName, HojinNameKbn, HojinFurigana, HojinFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, KeiriSekininshaName, KeiriSekininshaNameKbn, KeiriSekininshaFurigana, KeiriSekininshaFuriganaKbn, JigyoShumoku, JigyoShumokuKbn, KazeiHojinZei, BunkatsuKazeiGaku, HojinZeiwariRitsu, HojinZeiwariRitsuKbn, HojinZeiwariGaku, TokuteiKifuKojoGaku, ForeignShotokuKojoGaku, ForeignHojinKojoGaku, ForeignHojinKojoGakuKbn, KasoKeiriHojinZeiwariKojoGaku, SashihikiHojinZeiwariGaku, KakuteiToukiHojinZeiwariGaku, KakuteiToukiHojinZeiwariChukanGaku, SozeiHojinZeiwariKojoGaku, NofuHojinZeiwariGaku, KintowariJimushoTsuki, KintowariNenGaku, KintowariNenGakuKbn, KintowariNenKintowariGaku, KintowariNenKintowariGakuKbn, KintowariKakuteiKintowariGaku, KintowariKakuteiKintowariChukanGaku, KintowariNofuKintowariGaku, NofuDofukenminZei, NofuDofukenminZeiKbn, MikomiNofuZei, SashihikiDofukenminZei, TokyoSpecialKazeiGaku, TokyoSpecialKazeiRitsu, TokyoSpecialKazeiRitsuKbn, TokyoSpecialKazeiZei, TokyoshichosonKazeiGaku, TokyoshichosonlKazeiRitsu, TokyoshichosonlKazeiRitsuKbn, TokyoshichosonlKazeiZei, D1ShotokuwariSogakuKazeiGaku, D1Shotokuwari400UnderKazeiGaku, D1Shotokuwari400UnderZeiRitsu, D1Shotokuwari400UnderZeiRitsuKbn, D1Shotokuwari400UnderZeiGaku, D1Shotokuwari800UnderKazeiGaku, D1Shotokuwari800UnderZeiRitsu, D1Shotokuwari800UnderZeiRitsuKbn, D1Shotokuwari800UnderZeiGaku, D1Shotokuwari800OverKazeiGaku, D1Shotokuwari800OverZeiRitsu, D1Shotokuwari800OverZeiRitsuKbn, D1Shotokuwari800OverZeiGaku, D1ShotokuwariKazeiTotalGaku, D1ShotokuwariZeiTotal, D1ShotokuwariKeigenKazeiGaku, D1ShotokuwariKeigenZeiRitsu, D1ShotokuwariKeigenZeiRitsuKbn, D1ShotokuwariKeigenZeiGaku, D1FukakachiSogaku, D1FukakachiKazeiGaku, D1FukakachiZeiRitsu, D1FukakachiZeiRitsuKbn, D1FukakachiZeiGaku, D1ShihonSogaku, D1ShihonKazeiGaku, D1ShihonZeiRitsu, D1ShihonZeiRitsuKbn, D1ShihonZeiGaku, D3ShotokuwariSogaku, D3ShotokuwariKazeiGaku, D3ShotokuwariZeiRitsu, D3ShotokuwariZeiRitsuKbn, D3ShotokuwariZeiGaku, D3FukakachiSogaku, D3FukakachiKazeiGaku, D3FukakachiZeiRitsu, D3FukakachiZeiRitsuKbn, D3FukakachiZeiGaku, D3ShihonSogaku, D3ShihonKazeiGaku, D3ShihonZeiRitsu, D3ShihonZeiRitsuKbn, D3ShihonZeiGaku, D3ShunyuSogaku, D3ShunyuKazeiGaku, D3ShunyuZeiRitsu, D3ShunyuZeiRitsuKbn, D3ShunyuZeiGaku, JigyoZeiTotal, JigyoTokuteiKifuKojoGaku, KasoKeiriJigyoZeiKojoGaku, SashihikiJigyoZeiGaku, KakuteiToukiJigyoZeiGaku, KakuteiToukiJigyoZeiGakuKbn, KakuteiToukiJigyoZeiChukanGaku, D1ChukanShotokuwariGaku, D1ChukanFukakachiGaku, D1ChukanShihonGaku, D1ChukanShunyuGaku, D3ChukanShotokuwariGaku, D3ChukanFukakachiGaku, D3ChukanShihonGaku, D3ChukanShunyuGaku, SozeiJigyoZeiKojoGaku, NofuJigyoZeiGaku, D1NofuJigyoZeiShotokuwariGaku, D1NofuJigyoZeiShotokuwariGakuKbn, D1NofuJigyoZeiFukakachiGaku, D1NofuJigyoZeiFukakachiGakuKbn, D1NofuJigyoZeiShihonGaku, D1NofuJigyoZeiShihonGakuKbn, D1NofuJigyoZeiShunyuGaku, D1NofuJigyoZeiShunyuGakuKbn, D3NofuJigyoZeiShotokuwariGaku, D3NofuJigyoZeiShotokuwariGakuKbn, D3NofuJigyoZeiFukakachiGaku, D3NofuJigyoZeiFukakachiGakuKbn, D3NofuJigyoZeiShihonGaku, D3NofuJigyoZeiShihonGakuKbn, D3NofuJigyoZeiShunyuGaku, D3NofuJigyoZeiShunyuGakuKbn, NofuJigyoZeiMikomiGaku, SashihikiJigyoZei, ShotokuwariKazei, ShotokuwariZeiritsu, ShotokuwariZeiritsuKbn, ShotokuwariZeigaku, ShunyuwariKazei, ShunyuwariZeiritsu, ShunyuwariZeiritsuKbn, 
                    ShunyuwariZeigaku, TotalChihohojin, KasokeiriKojogaku, SashihikiTokubetsuZeiGaku, TokiChihohojinUp, TokiChihohojin, SozeiJoyakuKojogaku, NofusubekiTokubetsuzeigaku, MikomiNofuGaku, Sashihiki, ChoshuYuyoZeiGaku, KanpuchukanNofuGaku, KanpuchukanNofuGakuKbn, KampuKinyuBankName, KampuKinyuBankNameKbn, KampuKinyuShitenName, KampuKinyuShitenNameKbn, KampuKinyuYokinName, KampuKinyuYokinNameKbn, KampuKinyuKozaNumber, KampuKinyuKozaNumberKbn, YokukiChukanShinkokuYouhi, YokukiChukanShinkokuYouhiKbn, HtsJimushoName, HtsJimushoNameKbn, KanyoZeirishiName, KanyoZeirishiNameKbn, KanyoZeirishiTel, KanyoZeirishiTelKbn, InyoShurui, InyoJigyoshoName, 
                    InyoAddress, InyoJugyoshaTotal, InyoTokyoShichosonJigyoshoName, InyoTokyoShichosonAddress, InyoTokyoShichosonJugyoshaTotal, BunkatsuKijunJigyoZei, BunkatsuKijunHojinzeiwari, BunkatsuKijunTokubetsuku, BunkatsuKijunShichoson, NofuTodofukenCode, NofuKozaNumber, NofuKanyusha, NofuShoriJiko, NofuKanriNumber, NofuKanriNumberKbn, NofudofuHojinzei, NofudofuHojinzeiKbn, NofudofuKintowari, NofudofuKintowariKbn, NofudofuEntaikin, NofudofuTotal, NofuJigyoShotokuwari, NofuJigyoShotokuwariKbn, NofuJigyoFukakatiwari, NofuJigyoFukakatiwariKbn, NofuJigyoShihonwari, NofuJigyoShihonwariKbn, NofuJigyoShunyuwari, NofuJigyoShunyuwariKbn, NofuJigyoChihohojintokubetsu, 
                    NofuJigyoChihohojintokubetsuKbn, NofuJigyoChihohojintokubetsuTotal, NofuJigyoEntaikin, NofuJigyoKashoshinkokuKasan, NofuJigyoFushinkokuKasan, NofuJigyoJukasan, NofuJigyoTotal, Total, KazeiJimusho, NofuBankName, NofuShitenName, NofuTorimatomeZipCode, NofuTorimatome, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06Sono2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06Sono2Row)
            Return rowM_HtsC06Sono2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDTodofukenCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TodofukenCode As String) As M_HtsC06Sono2Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, TodofukenCode}),M_HtsC06Sono2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06Sono2DataTable = CType(MyBase.Clone,M_HtsC06Sono2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06Sono2DataTable()
        End Function
        
    End Class
    
End Class
End Namespace

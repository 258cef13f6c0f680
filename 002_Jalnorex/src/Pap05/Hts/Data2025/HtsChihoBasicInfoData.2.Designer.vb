Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChihoBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsChihoBasicInfoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKimatsuShihonto As Global.System.Data.DataColumn
        
        Private columnKimatsuShihontoKbn As Global.System.Data.DataColumn
        
        Private columnShotokuGaku As Global.System.Data.DataColumn
        
        Private columnShotokuGakuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKasanShotokuZei As Global.System.Data.DataColumn
        
        Private columnShotokuToshiKuriireGaku As Global.System.Data.DataColumn
        
        Private columnShotokuToshiModoshiGaku As Global.System.Data.DataColumn
        
        Private columnShotokuGaikokuHojinZei As Global.System.Data.DataColumn
        
        Private columnShotokuGaikokuHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnShotokuToukiKojoGaku As Global.System.Data.DataColumn
        
        Private columnShotokuToukiKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuSashihikiTotal As Global.System.Data.DataColumn
        
        Private columnKazeiStandardZeigaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardShitohitokuZeigaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardSpecialKojoGaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardSpecialKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiStandardKampuKojoGaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardKampuKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiStandardTaishokuNenkinHojinZei As Global.System.Data.DataColumn
        
        Private columnKazeiStandardShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardZanyoZaisanHojinZei As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinSashihikiTotal As Global.System.Data.DataColumn
        
        Private columnHojinShotokuGaku As Global.System.Data.DataColumn
        
        Private columnShunyuGaku As Global.System.Data.DataColumn
        
        Private columnShinkokuEnchoJigyoKbn As Global.System.Data.DataColumn
        
        Private columnShinkokuEnchoHojinKbn As Global.System.Data.DataColumn
        
        Private columnTokiKakuteiGaku As Global.System.Data.DataColumn
        
        Private columnYokukiChukanShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnChoshuYuyoTekiyoKbn As Global.System.Data.DataColumn
        
        Private columnKokugaiKanrenshaKbn As Global.System.Data.DataColumn
        
        Private columnJutoKiboAri As Global.System.Data.DataColumn
        
        Private columnJutoKiboNashi As Global.System.Data.DataColumn
        
        Private columnKampuKinyuOutputKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumber As Global.System.Data.DataColumn
        
        Private columnShinkokuKisoEra As Global.System.Data.DataColumn
        
        Private columnShinkokuKisoYear As Global.System.Data.DataColumn
        
        Private columnShinkokuKisoMonth As Global.System.Data.DataColumn
        
        Private columnShinkokuKisoDay As Global.System.Data.DataColumn
        
        Private columnShinkokuKisoKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuHojinzei As Global.System.Data.DataColumn
        
        Private columnNofudofuKintowari As Global.System.Data.DataColumn
        
        Private columnNofudofuEntaikin As Global.System.Data.DataColumn
        
        Private columnNofudofuTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShotokuwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFukakatiwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShihonwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShunyuwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsu As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsuTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoEntaikin As Global.System.Data.DataColumn
        
        Private columnNofuJigyoKashoshinkokuKasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFushinkokuKasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoJukasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoSumTotal As Global.System.Data.DataColumn
        
        Private columnYoteidofuJigyozei As Global.System.Data.DataColumn
        
        Private columnYoteidofuHojinzei As Global.System.Data.DataColumn
        
        Private columnYoteidofuKintowari As Global.System.Data.DataColumn
        
        Private columnYoteidofuEntaikin As Global.System.Data.DataColumn
        
        Private columnYoteidofuTotal As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoShotokuwari As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoFukakatiwari As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoShihonwari As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoShunyuwari As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoChihohojintokubetsu As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoChihohojintokubetsuTotal As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoEntaikin As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoKashoshinkokuKasan As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoFushinkokuKasan As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoJukasan As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoTotal As Global.System.Data.DataColumn
        
        Private columnYoteiJigyoSumTotal As Global.System.Data.DataColumn
        
        Private columnNofuShichosonHojinzei As Global.System.Data.DataColumn
        
        Private columnNofuShichosonKintowari As Global.System.Data.DataColumn
        
        Private columnNofuShichosonEntaikin As Global.System.Data.DataColumn
        
        Private columnNofuShichosonKingaku As Global.System.Data.DataColumn
        
        Private columnNofuShichosonTotal As Global.System.Data.DataColumn
        
        Private columnYoteiShichosonHojinzei As Global.System.Data.DataColumn
        
        Private columnYoteiShichosonKintowari As Global.System.Data.DataColumn
        
        Private columnYoteiShichosonEntaikin As Global.System.Data.DataColumn
        
        Private columnYoteiShichosonKingaku As Global.System.Data.DataColumn
        
        Private columnYoteiShichosonTotal As Global.System.Data.DataColumn
        
        Private columnAddressOutputKbn As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiAddress1 As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiAddress1Kbn As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiTel1 As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiTel1Kbn As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiAddress2 As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiAddress2Kbn As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiTel2 As Global.System.Data.DataColumn
        
        Private columnHojinNozeichiTel2Kbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaNameOutputKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaOutputKbn As Global.System.Data.DataColumn
        
        Private columnChihoForeignZeiChohyoKbn As Global.System.Data.DataColumn
        
        Private columnNofuFormKbn As Global.System.Data.DataColumn
        
        Private columnNofuAddressKbn As Global.System.Data.DataColumn
        
        Private columnNofuNewYoshikiSelectKbn As Global.System.Data.DataColumn
        
        Private columnYoteiNewYoshikiSelectKbn As Global.System.Data.DataColumn
        
        Private columnC06xNewYoshikiSelectKbn As Global.System.Data.DataColumn
        
        Private columnY06x03NewYoshikiSelectKbn As Global.System.Data.DataColumn
        
        Private columnTodofukenBunkatukbn As Global.System.Data.DataColumn
        
        Private columnShichosonBunkatukbn As Global.System.Data.DataColumn
        
        Private columnDofuChukanNofu As Global.System.Data.DataColumn
        
        Private columnJgyoChukanzei As Global.System.Data.DataColumn
        
        Private columnDofukakuteiNofu As Global.System.Data.DataColumn
        
        Private columnDofukakuteikanpu As Global.System.Data.DataColumn
        
        Private columnJgyokakuteiNofu As Global.System.Data.DataColumn
        
        Private columnTokubetsukakuteiNofu As Global.System.Data.DataColumn
        
        Private columnShichosonChukanNofu As Global.System.Data.DataColumn
        
        Private columnShichosonkakuteiNofu As Global.System.Data.DataColumn
        
        Private columnShichosonkakuteikanpu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKimatsuShihonto = MyBase.Columns("KimatsuShihonto")
            Me.columnKimatsuShihontoKbn = MyBase.Columns("KimatsuShihontoKbn")
            Me.columnShotokuGaku = MyBase.Columns("ShotokuGaku")
            Me.columnShotokuGakuKbn = MyBase.Columns("ShotokuGakuKbn")
            Me.columnShotokuKasanShotokuZei = MyBase.Columns("ShotokuKasanShotokuZei")
            Me.columnShotokuToshiKuriireGaku = MyBase.Columns("ShotokuToshiKuriireGaku")
            Me.columnShotokuToshiModoshiGaku = MyBase.Columns("ShotokuToshiModoshiGaku")
            Me.columnShotokuGaikokuHojinZei = MyBase.Columns("ShotokuGaikokuHojinZei")
            Me.columnShotokuGaikokuHojinZeiKbn = MyBase.Columns("ShotokuGaikokuHojinZeiKbn")
            Me.columnShotokuToukiKojoGaku = MyBase.Columns("ShotokuToukiKojoGaku")
            Me.columnShotokuToukiKojoGakuKbn = MyBase.Columns("ShotokuToukiKojoGakuKbn")
            Me.columnShotokuSashihikiTotal = MyBase.Columns("ShotokuSashihikiTotal")
            Me.columnKazeiStandardZeigaku = MyBase.Columns("KazeiStandardZeigaku")
            Me.columnKazeiStandardShitohitokuZeigaku = MyBase.Columns("KazeiStandardShitohitokuZeigaku")
            Me.columnKazeiStandardSpecialKojoGaku = MyBase.Columns("KazeiStandardSpecialKojoGaku")
            Me.columnKazeiStandardSpecialKojoGakuKbn = MyBase.Columns("KazeiStandardSpecialKojoGakuKbn")
            Me.columnKazeiStandardKampuKojoGaku = MyBase.Columns("KazeiStandardKampuKojoGaku")
            Me.columnKazeiStandardKampuKojoGakuKbn = MyBase.Columns("KazeiStandardKampuKojoGakuKbn")
            Me.columnKazeiStandardTaishokuNenkinHojinZei = MyBase.Columns("KazeiStandardTaishokuNenkinHojinZei")
            Me.columnKazeiStandardShotokuKojoGaku = MyBase.Columns("KazeiStandardShotokuKojoGaku")
            Me.columnKazeiStandardZanyoZaisanHojinZei = MyBase.Columns("KazeiStandardZanyoZaisanHojinZei")
            Me.columnKazeiStandardHojinSashihikiTotal = MyBase.Columns("KazeiStandardHojinSashihikiTotal")
            Me.columnHojinShotokuGaku = MyBase.Columns("HojinShotokuGaku")
            Me.columnShunyuGaku = MyBase.Columns("ShunyuGaku")
            Me.columnShinkokuEnchoJigyoKbn = MyBase.Columns("ShinkokuEnchoJigyoKbn")
            Me.columnShinkokuEnchoHojinKbn = MyBase.Columns("ShinkokuEnchoHojinKbn")
            Me.columnTokiKakuteiGaku = MyBase.Columns("TokiKakuteiGaku")
            Me.columnYokukiChukanShinkokuKbn = MyBase.Columns("YokukiChukanShinkokuKbn")
            Me.columnChoshuYuyoTekiyoKbn = MyBase.Columns("ChoshuYuyoTekiyoKbn")
            Me.columnKokugaiKanrenshaKbn = MyBase.Columns("KokugaiKanrenshaKbn")
            Me.columnJutoKiboAri = MyBase.Columns("JutoKiboAri")
            Me.columnJutoKiboNashi = MyBase.Columns("JutoKiboNashi")
            Me.columnKampuKinyuOutputKbn = MyBase.Columns("KampuKinyuOutputKbn")
            Me.columnKampuKinyuBankName = MyBase.Columns("KampuKinyuBankName")
            Me.columnKampuKinyuShitenName = MyBase.Columns("KampuKinyuShitenName")
            Me.columnKampuKinyuYokinName = MyBase.Columns("KampuKinyuYokinName")
            Me.columnKampuKinyuKozaNumber = MyBase.Columns("KampuKinyuKozaNumber")
            Me.columnShinkokuKisoEra = MyBase.Columns("ShinkokuKisoEra")
            Me.columnShinkokuKisoYear = MyBase.Columns("ShinkokuKisoYear")
            Me.columnShinkokuKisoMonth = MyBase.Columns("ShinkokuKisoMonth")
            Me.columnShinkokuKisoDay = MyBase.Columns("ShinkokuKisoDay")
            Me.columnShinkokuKisoKbn = MyBase.Columns("ShinkokuKisoKbn")
            Me.columnNofudofuHojinzei = MyBase.Columns("NofudofuHojinzei")
            Me.columnNofudofuKintowari = MyBase.Columns("NofudofuKintowari")
            Me.columnNofudofuEntaikin = MyBase.Columns("NofudofuEntaikin")
            Me.columnNofudofuTotal = MyBase.Columns("NofudofuTotal")
            Me.columnNofuJigyoShotokuwari = MyBase.Columns("NofuJigyoShotokuwari")
            Me.columnNofuJigyoFukakatiwari = MyBase.Columns("NofuJigyoFukakatiwari")
            Me.columnNofuJigyoShihonwari = MyBase.Columns("NofuJigyoShihonwari")
            Me.columnNofuJigyoShunyuwari = MyBase.Columns("NofuJigyoShunyuwari")
            Me.columnNofuJigyoChihohojintokubetsu = MyBase.Columns("NofuJigyoChihohojintokubetsu")
            Me.columnNofuJigyoChihohojintokubetsuTotal = MyBase.Columns("NofuJigyoChihohojintokubetsuTotal")
            Me.columnNofuJigyoEntaikin = MyBase.Columns("NofuJigyoEntaikin")
            Me.columnNofuJigyoKashoshinkokuKasan = MyBase.Columns("NofuJigyoKashoshinkokuKasan")
            Me.columnNofuJigyoFushinkokuKasan = MyBase.Columns("NofuJigyoFushinkokuKasan")
            Me.columnNofuJigyoJukasan = MyBase.Columns("NofuJigyoJukasan")
            Me.columnNofuJigyoTotal = MyBase.Columns("NofuJigyoTotal")
            Me.columnNofuJigyoSumTotal = MyBase.Columns("NofuJigyoSumTotal")
            Me.columnYoteidofuJigyozei = MyBase.Columns("YoteidofuJigyozei")
            Me.columnYoteidofuHojinzei = MyBase.Columns("YoteidofuHojinzei")
            Me.columnYoteidofuKintowari = MyBase.Columns("YoteidofuKintowari")
            Me.columnYoteidofuEntaikin = MyBase.Columns("YoteidofuEntaikin")
            Me.columnYoteidofuTotal = MyBase.Columns("YoteidofuTotal")
            Me.columnYoteiJigyoShotokuwari = MyBase.Columns("YoteiJigyoShotokuwari")
            Me.columnYoteiJigyoFukakatiwari = MyBase.Columns("YoteiJigyoFukakatiwari")
            Me.columnYoteiJigyoShihonwari = MyBase.Columns("YoteiJigyoShihonwari")
            Me.columnYoteiJigyoShunyuwari = MyBase.Columns("YoteiJigyoShunyuwari")
            Me.columnYoteiJigyoChihohojintokubetsu = MyBase.Columns("YoteiJigyoChihohojintokubetsu")
            Me.columnYoteiJigyoChihohojintokubetsuTotal = MyBase.Columns("YoteiJigyoChihohojintokubetsuTotal")
            Me.columnYoteiJigyoEntaikin = MyBase.Columns("YoteiJigyoEntaikin")
            Me.columnYoteiJigyoKashoshinkokuKasan = MyBase.Columns("YoteiJigyoKashoshinkokuKasan")
            Me.columnYoteiJigyoFushinkokuKasan = MyBase.Columns("YoteiJigyoFushinkokuKasan")
            Me.columnYoteiJigyoJukasan = MyBase.Columns("YoteiJigyoJukasan")
            Me.columnYoteiJigyoTotal = MyBase.Columns("YoteiJigyoTotal")
            Me.columnYoteiJigyoSumTotal = MyBase.Columns("YoteiJigyoSumTotal")
            Me.columnNofuShichosonHojinzei = MyBase.Columns("NofuShichosonHojinzei")
            Me.columnNofuShichosonKintowari = MyBase.Columns("NofuShichosonKintowari")
            Me.columnNofuShichosonEntaikin = MyBase.Columns("NofuShichosonEntaikin")
            Me.columnNofuShichosonKingaku = MyBase.Columns("NofuShichosonKingaku")
            Me.columnNofuShichosonTotal = MyBase.Columns("NofuShichosonTotal")
            Me.columnYoteiShichosonHojinzei = MyBase.Columns("YoteiShichosonHojinzei")
            Me.columnYoteiShichosonKintowari = MyBase.Columns("YoteiShichosonKintowari")
            Me.columnYoteiShichosonEntaikin = MyBase.Columns("YoteiShichosonEntaikin")
            Me.columnYoteiShichosonKingaku = MyBase.Columns("YoteiShichosonKingaku")
            Me.columnYoteiShichosonTotal = MyBase.Columns("YoteiShichosonTotal")
            Me.columnAddressOutputKbn = MyBase.Columns("AddressOutputKbn")
            Me.columnHojinNozeichiAddress1 = MyBase.Columns("HojinNozeichiAddress1")
            Me.columnHojinNozeichiAddress1Kbn = MyBase.Columns("HojinNozeichiAddress1Kbn")
            Me.columnHojinNozeichiTel1 = MyBase.Columns("HojinNozeichiTel1")
            Me.columnHojinNozeichiTel1Kbn = MyBase.Columns("HojinNozeichiTel1Kbn")
            Me.columnHojinNozeichiAddress2 = MyBase.Columns("HojinNozeichiAddress2")
            Me.columnHojinNozeichiAddress2Kbn = MyBase.Columns("HojinNozeichiAddress2Kbn")
            Me.columnHojinNozeichiTel2 = MyBase.Columns("HojinNozeichiTel2")
            Me.columnHojinNozeichiTel2Kbn = MyBase.Columns("HojinNozeichiTel2Kbn")
            Me.columnDaihyoshaNameOutputKbn = MyBase.Columns("DaihyoshaNameOutputKbn")
            Me.columnKeiriSekininshaOutputKbn = MyBase.Columns("KeiriSekininshaOutputKbn")
            Me.columnChihoForeignZeiChohyoKbn = MyBase.Columns("ChihoForeignZeiChohyoKbn")
            Me.columnNofuFormKbn = MyBase.Columns("NofuFormKbn")
            Me.columnNofuAddressKbn = MyBase.Columns("NofuAddressKbn")
            Me.columnNofuNewYoshikiSelectKbn = MyBase.Columns("NofuNewYoshikiSelectKbn")
            Me.columnYoteiNewYoshikiSelectKbn = MyBase.Columns("YoteiNewYoshikiSelectKbn")
            Me.columnC06xNewYoshikiSelectKbn = MyBase.Columns("C06xNewYoshikiSelectKbn")
            Me.columnY06x03NewYoshikiSelectKbn = MyBase.Columns("Y06x03NewYoshikiSelectKbn")
            Me.columnTodofukenBunkatukbn = MyBase.Columns("TodofukenBunkatukbn")
            Me.columnShichosonBunkatukbn = MyBase.Columns("ShichosonBunkatukbn")
            Me.columnDofuChukanNofu = MyBase.Columns("DofuChukanNofu")
            Me.columnJgyoChukanzei = MyBase.Columns("JgyoChukanzei")
            Me.columnDofukakuteiNofu = MyBase.Columns("DofukakuteiNofu")
            Me.columnDofukakuteikanpu = MyBase.Columns("Dofukakuteikanpu")
            Me.columnJgyokakuteiNofu = MyBase.Columns("JgyokakuteiNofu")
            Me.columnTokubetsukakuteiNofu = MyBase.Columns("TokubetsukakuteiNofu")
            Me.columnShichosonChukanNofu = MyBase.Columns("ShichosonChukanNofu")
            Me.columnShichosonkakuteiNofu = MyBase.Columns("ShichosonkakuteiNofu")
            Me.columnShichosonkakuteikanpu = MyBase.Columns("Shichosonkakuteikanpu")
            Me.columnRokugoKensu = MyBase.Columns("RokugoKensu")
            Me.columnNijyugoKensu = MyBase.Columns("NijyugoKensu")
            Me.columnJgyosyoKensu = MyBase.Columns("JgyosyoKensu")
            Me.columnJgyozeiBunkatuKijyunSoninzu = MyBase.Columns("JgyozeiBunkatuKijyunSoninzu")
            Me.columnJyuminzeiBunkatuKijyunSoninzu = MyBase.Columns("JyuminzeiBunkatuKijyunSoninzu")
            Me.columnTokubetukuNinzu = MyBase.Columns("TokubetukuNinzu")
            Me.columnTokubetukuIgaiNinzu = MyBase.Columns("TokubetukuIgaiNinzu")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

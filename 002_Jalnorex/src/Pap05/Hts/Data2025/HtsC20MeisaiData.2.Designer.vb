Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsC20MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC20MeisaiRow)
        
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
        
        Private columnKazeiStandardHojinZei As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiritsu As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiMulti As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiritsuMulti As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiritsuMultiKbn As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiwariGakuMulti As Global.System.Data.DataColumn
        
        Private columnKazeiStandardHojinZeiwariGakuMultiKbn As Global.System.Data.DataColumn
        
        Private columnShichosonTokuteiKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignHojinKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignHojinKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnKasoKeiriHojinZeiwariKojoGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiHojinZeiwariGakuUchi As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnSozeiJoyakuHojinKojoGaku As Global.System.Data.DataColumn
        
        Private columnNofuHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKintoJimushoShoyuTsuki As Global.System.Data.DataColumn
        
        Private columnKintoGaku As Global.System.Data.DataColumn
        
        Private columnKintoGakuKbn As Global.System.Data.DataColumn
        
        Private columnKintoTsukiwariGaku As Global.System.Data.DataColumn
        
        Private columnKintoTsukiwariGakuKbn As Global.System.Data.DataColumn
        
        Private columnKintoKakuteiToukiHojinZeiwariGakuUchi As Global.System.Data.DataColumn
        
        Private columnKintoKakuteiToukiHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKintoNofuHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnNofuShichosonZei As Global.System.Data.DataColumn
        
        Private columnNofuShichosonZeiKbn As Global.System.Data.DataColumn
        
        Private columnNofuShichosonMikomiZei As Global.System.Data.DataColumn
        
        Private columnSashihikiiShichosonZei As Global.System.Data.DataColumn
        
        Private columnJigyoshoName1 As Global.System.Data.DataColumn
        
        Private columnJigyoshoName1JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJigyoshoName1Kbn As Global.System.Data.DataColumn
        
        Private columnJigyoshoAddress1 As Global.System.Data.DataColumn
        
        Private columnJigyoshoAddress1JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJigyoshoAddress1Kbn As Global.System.Data.DataColumn
        
        Private columnJigyoshoShichosonJugyo1 As Global.System.Data.DataColumn
        
        Private columnJigyoshoKintowariJugyo1 As Global.System.Data.DataColumn
        
        Private columnJigyoshoName2 As Global.System.Data.DataColumn
        
        Private columnJigyoshoName2JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJigyoshoName2Kbn As Global.System.Data.DataColumn
        
        Private columnJigyoshoAddress2 As Global.System.Data.DataColumn
        
        Private columnJigyoshoAddress2JigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnJigyoshoAddress2Kbn As Global.System.Data.DataColumn
        
        Private columnJigyoshoShichosonJugyo2 As Global.System.Data.DataColumn
        
        Private columnJigyoshoKintowariJugyo2 As Global.System.Data.DataColumn
        
        Private columnAllJugyoTotal As Global.System.Data.DataColumn
        
        Private columnShichosonJugyoTotal As Global.System.Data.DataColumn
        
        Private columnKintowariJugyoTotal As Global.System.Data.DataColumn
        
        Private columnYokukiChukanShinkokuYouhi As Global.System.Data.DataColumn
        
        Private columnYokukiChukanShinkokuYouhiKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankNameKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenNameKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinNameKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumber As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumberKbn As Global.System.Data.DataColumn
        
        Private columnKampuSeikyuZei As Global.System.Data.DataColumn
        
        Private columnKampuSeikyuZeiKbn As Global.System.Data.DataColumn
        
        Private columnChoshuYuyoZei As Global.System.Data.DataColumn
        
        Private columnHtsJimushoName As Global.System.Data.DataColumn
        
        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiName As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTelKbn As Global.System.Data.DataColumn
        
        Private columnInyoShurui As Global.System.Data.DataColumn
        
        Private columnInyoJigyoshoName As Global.System.Data.DataColumn
        
        Private columnInyoAddress As Global.System.Data.DataColumn
        
        Private columnInyoJugyoshaTotal As Global.System.Data.DataColumn
        
        Private columnNofuKozaNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanyusya As Global.System.Data.DataColumn
        
        Private columnNofuSyoriJiko As Global.System.Data.DataColumn
        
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
            Me.columnKazeiStandardHojinZei = MyBase.Columns("KazeiStandardHojinZei")
            Me.columnKazeiStandardHojinZeiritsu = MyBase.Columns("KazeiStandardHojinZeiritsu")
            Me.columnKazeiStandardHojinZeiritsuKbn = MyBase.Columns("KazeiStandardHojinZeiritsuKbn")
            Me.columnKazeiStandardHojinZeiwariGaku = MyBase.Columns("KazeiStandardHojinZeiwariGaku")
            Me.columnKazeiStandardHojinZeiMulti = MyBase.Columns("KazeiStandardHojinZeiMulti")
            Me.columnKazeiStandardHojinZeiritsuMulti = MyBase.Columns("KazeiStandardHojinZeiritsuMulti")
            Me.columnKazeiStandardHojinZeiritsuMultiKbn = MyBase.Columns("KazeiStandardHojinZeiritsuMultiKbn")
            Me.columnKazeiStandardHojinZeiwariGakuMulti = MyBase.Columns("KazeiStandardHojinZeiwariGakuMulti")
            Me.columnKazeiStandardHojinZeiwariGakuMultiKbn = MyBase.Columns("KazeiStandardHojinZeiwariGakuMultiKbn")
            Me.columnShichosonTokuteiKifuKojoGaku = MyBase.Columns("ShichosonTokuteiKifuKojoGaku")
            Me.columnForeignShotokuKojoGaku = MyBase.Columns("ForeignShotokuKojoGaku")
            Me.columnForeignHojinKojoGaku = MyBase.Columns("ForeignHojinKojoGaku")
            Me.columnForeignHojinKojoGakuKbn = MyBase.Columns("ForeignHojinKojoGakuKbn")
            Me.columnKasoKeiriHojinZeiwariKojoGaku = MyBase.Columns("KasoKeiriHojinZeiwariKojoGaku")
            Me.columnSashihikiHojinZeiwariGaku = MyBase.Columns("SashihikiHojinZeiwariGaku")
            Me.columnKakuteiToukiHojinZeiwariGakuUchi = MyBase.Columns("KakuteiToukiHojinZeiwariGakuUchi")
            Me.columnKakuteiToukiHojinZeiwariGaku = MyBase.Columns("KakuteiToukiHojinZeiwariGaku")
            Me.columnSozeiJoyakuHojinKojoGaku = MyBase.Columns("SozeiJoyakuHojinKojoGaku")
            Me.columnNofuHojinZeiwariGaku = MyBase.Columns("NofuHojinZeiwariGaku")
            Me.columnKintoJimushoShoyuTsuki = MyBase.Columns("KintoJimushoShoyuTsuki")
            Me.columnKintoGaku = MyBase.Columns("KintoGaku")
            Me.columnKintoGakuKbn = MyBase.Columns("KintoGakuKbn")
            Me.columnKintoTsukiwariGaku = MyBase.Columns("KintoTsukiwariGaku")
            Me.columnKintoTsukiwariGakuKbn = MyBase.Columns("KintoTsukiwariGakuKbn")
            Me.columnKintoKakuteiToukiHojinZeiwariGakuUchi = MyBase.Columns("KintoKakuteiToukiHojinZeiwariGakuUchi")
            Me.columnKintoKakuteiToukiHojinZeiwariGaku = MyBase.Columns("KintoKakuteiToukiHojinZeiwariGaku")
            Me.columnKintoNofuHojinZeiwariGaku = MyBase.Columns("KintoNofuHojinZeiwariGaku")
            Me.columnNofuShichosonZei = MyBase.Columns("NofuShichosonZei")
            Me.columnNofuShichosonZeiKbn = MyBase.Columns("NofuShichosonZeiKbn")
            Me.columnNofuShichosonMikomiZei = MyBase.Columns("NofuShichosonMikomiZei")
            Me.columnSashihikiiShichosonZei = MyBase.Columns("SashihikiiShichosonZei")
            Me.columnJigyoshoName1 = MyBase.Columns("JigyoshoName1")
            Me.columnJigyoshoName1JigyosyoRendo = MyBase.Columns("JigyoshoName1JigyosyoRendo")
            Me.columnJigyoshoName1Kbn = MyBase.Columns("JigyoshoName1Kbn")
            Me.columnJigyoshoAddress1 = MyBase.Columns("JigyoshoAddress1")
            Me.columnJigyoshoAddress1JigyosyoRendo = MyBase.Columns("JigyoshoAddress1JigyosyoRendo")
            Me.columnJigyoshoAddress1Kbn = MyBase.Columns("JigyoshoAddress1Kbn")
            Me.columnJigyoshoShichosonJugyo1 = MyBase.Columns("JigyoshoShichosonJugyo1")
            Me.columnJigyoshoKintowariJugyo1 = MyBase.Columns("JigyoshoKintowariJugyo1")
            Me.columnJigyoshoName2 = MyBase.Columns("JigyoshoName2")
            Me.columnJigyoshoName2JigyosyoRendo = MyBase.Columns("JigyoshoName2JigyosyoRendo")
            Me.columnJigyoshoName2Kbn = MyBase.Columns("JigyoshoName2Kbn")
            Me.columnJigyoshoAddress2 = MyBase.Columns("JigyoshoAddress2")
            Me.columnJigyoshoAddress2JigyosyoRendo = MyBase.Columns("JigyoshoAddress2JigyosyoRendo")
            Me.columnJigyoshoAddress2Kbn = MyBase.Columns("JigyoshoAddress2Kbn")
            Me.columnJigyoshoShichosonJugyo2 = MyBase.Columns("JigyoshoShichosonJugyo2")
            Me.columnJigyoshoKintowariJugyo2 = MyBase.Columns("JigyoshoKintowariJugyo2")
            Me.columnAllJugyoTotal = MyBase.Columns("AllJugyoTotal")
            Me.columnShichosonJugyoTotal = MyBase.Columns("ShichosonJugyoTotal")
            Me.columnKintowariJugyoTotal = MyBase.Columns("KintowariJugyoTotal")
            Me.columnYokukiChukanShinkokuYouhi = MyBase.Columns("YokukiChukanShinkokuYouhi")
            Me.columnYokukiChukanShinkokuYouhiKbn = MyBase.Columns("YokukiChukanShinkokuYouhiKbn")
            Me.columnKampuKinyuBankName = MyBase.Columns("KampuKinyuBankName")
            Me.columnKampuKinyuBankNameKbn = MyBase.Columns("KampuKinyuBankNameKbn")
            Me.columnKampuKinyuShitenName = MyBase.Columns("KampuKinyuShitenName")
            Me.columnKampuKinyuShitenNameKbn = MyBase.Columns("KampuKinyuShitenNameKbn")
            Me.columnKampuKinyuYokinName = MyBase.Columns("KampuKinyuYokinName")
            Me.columnKampuKinyuYokinNameKbn = MyBase.Columns("KampuKinyuYokinNameKbn")
            Me.columnKampuKinyuKozaNumber = MyBase.Columns("KampuKinyuKozaNumber")
            Me.columnKampuKinyuKozaNumberKbn = MyBase.Columns("KampuKinyuKozaNumberKbn")
            Me.columnKampuSeikyuZei = MyBase.Columns("KampuSeikyuZei")
            Me.columnKampuSeikyuZeiKbn = MyBase.Columns("KampuSeikyuZeiKbn")
            Me.columnChoshuYuyoZei = MyBase.Columns("ChoshuYuyoZei")
            Me.columnHtsJimushoName = MyBase.Columns("HtsJimushoName")
            Me.columnHtsJimushoNameKbn = MyBase.Columns("HtsJimushoNameKbn")
            Me.columnKanyoZeirishiName = MyBase.Columns("KanyoZeirishiName")
            Me.columnKanyoZeirishiNameKbn = MyBase.Columns("KanyoZeirishiNameKbn")
            Me.columnKanyoZeirishiTel = MyBase.Columns("KanyoZeirishiTel")
            Me.columnKanyoZeirishiTelKbn = MyBase.Columns("KanyoZeirishiTelKbn")
            Me.columnInyoShurui = MyBase.Columns("InyoShurui")
            Me.columnInyoJigyoshoName = MyBase.Columns("InyoJigyoshoName")
            Me.columnInyoAddress = MyBase.Columns("InyoAddress")
            Me.columnInyoJugyoshaTotal = MyBase.Columns("InyoJugyoshaTotal")
            Me.columnNofuKozaNumber = MyBase.Columns("NofuKozaNumber")
            Me.columnNofuKanyusya = MyBase.Columns("NofuKanyusya")
            Me.columnNofuSyoriJiko = MyBase.Columns("NofuSyoriJiko")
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

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsYoteiDofukenDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddM_HtsYoteiDofukenRow( _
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
                    ByVal JigyoZeigaku As Decimal,  _
                    ByVal ZenTsukisu As String,  _
                    ByVal ShotokuWarigaku As Decimal,  _
                    ByVal ShotokuWarigakuKbn As Boolean,  _
                    ByVal FukakachiWarigaku As Decimal,  _
                    ByVal FukakachiWarigakuKbn As Boolean,  _
                    ByVal ShihonWarigaku As Decimal,  _
                    ByVal ShihonWarigakuKbn As Boolean,  _
                    ByVal ShunyuWarigaku As Decimal,  _
                    ByVal ShunyuWarigakuKbn As Boolean,  _
                    ByVal ZenJigyonendoChihozeiTokubetsu As Decimal,  _
                    ByVal ChihoHojinzeiTokubetsuzeigaku As Decimal,  _
                    ByVal ChihoHojinzeiTokubetsuzeigakuKbn As Boolean,  _
                    ByVal YoteiShinkokuZeigaku As Decimal,  _
                    ByVal ShuseiJigyozeigaku As Decimal,  _
                    ByVal NoufuJigyozeigaku As Decimal,  _
                    ByVal ZennenShotokuTotal As Decimal,  _
                    ByVal ShotokuKingakuKazei As Decimal,  _
                    ByVal ShotokuKingakuZeigaku As Decimal,  _
                    ByVal ZennenShotokuUnder400Kazei As Decimal,  _
                    ByVal ZennenShotokuUnder400ZeiRitsu As Decimal,  _
                    ByVal ZennenShotokuUnder400Zeigaku As Decimal,  _
                    ByVal ZennenShotoku400To800Kazei As Decimal,  _
                    ByVal ZennenShotoku400To800ZeiRitsu As Decimal,  _
                    ByVal ZennenShotoku400To800Zeigaku As Decimal,  _
                    ByVal ZennenShotokuOver400Kazei As Decimal,  _
                    ByVal ZennenShotokuOver400ZeiRitsu As Decimal,  _
                    ByVal ZennenShotokuOver400Zeigaku As Decimal,  _
                    ByVal ZennenShotokuTotalazei As Decimal,  _
                    ByVal ZennenShotokuTotalZeigaku As Decimal,  _
                    ByVal ZennenShotokuKeigenZeiritsuKazei As Decimal,  _
                    ByVal ZennenShotokuKeigenZeiritsuZeiRitsu As Decimal,  _
                    ByVal ZennenShotokuKeigenZeiritsuZeigaku As Decimal,  _
                    ByVal ZennenFukakachiwariTotal As Decimal,  _
                    ByVal ZennenFukakachiwariKazei As Decimal,  _
                    ByVal ZennenFukakachiwariZeiritsu As Decimal,  _
                    ByVal ZennenFukakachiwariZeigaku As Decimal,  _
                    ByVal ZennenShihonwariTotal As Decimal,  _
                    ByVal ZennenShihonwariKazei As Decimal,  _
                    ByVal ZennenShihonwariZeiritsu As Decimal,  _
                    ByVal ZennenShihonwariZeigaku As Decimal,  _
                    ByVal ZennenShunyuwariTotal As Decimal,  _
                    ByVal ZennenShunyuwariKazei As Decimal,  _
                    ByVal ZennenShunyuwariZeiritsu As Decimal,  _
                    ByVal ZennenShunyuwariZeigaku As Decimal,  _
                    ByVal ZennenTotalJigyozei As Decimal,  _
                    ByVal ZennenKaiseiFusokuKojoGaku As Decimal,  _
                    ByVal ZennenJigyoTokuteiKifuKojoGaku As Decimal,  _
                    ByVal ZennenKasouKeiri As Decimal,  _
                    ByVal ZennenSozeiJoyaku As Decimal,  _
                    ByVal ZennenNofuJigyozei As Decimal,  _
                    ByVal ZennenNofuJigyozeiShotoku As Decimal,  _
                    ByVal ZennenNofuJigyozeiFukakachi As Decimal,  _
                    ByVal ZennenNofuJigyozeiShihon As Decimal,  _
                    ByVal ZennenNofuJigyozeiShunyu As Decimal,  _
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
                    ByVal ZennenMeisaiHojinzeiKobetu As Decimal,  _
                    ByVal ZennenMeisaiHojinzeiKobetuKakko As Decimal,  _
                    ByVal ZennenMeisaiHojinzeiWarigaku As Decimal,  _
                    ByVal ZennenMeisaiTodofukenKifuKojoGaku As Decimal,  _
                    ByVal ZennenMeisaiForeignShotokuKojoGaku As Decimal,  _
                    ByVal ZennenMeisaiGaikokuHojinKojo As Decimal,  _
                    ByVal ZennenMeisaiKasouKeiri As Decimal,  _
                    ByVal ZennenMeisaiSozeiJoyaku As Decimal,  _
                    ByVal ZennenMeisaiNoufuHojinzei As Decimal,  _
                    ByVal ZennenMeisaiNoufuHojinzeiKbn As Boolean,  _
                    ByVal ZennenMeisaiLeaseHojinzei As Decimal,  _
                    ByVal ZennenMeisaiSashihikiHojinzeigaku As Decimal,  _
                    ByVal ShotokuwariKazei As Decimal,  _
                    ByVal ShotokuwariZeiritsu As Decimal,  _
                    ByVal ShotokuwariZeigaku As Decimal,  _
                    ByVal ShunyuwariKazei As Decimal,  _
                    ByVal ShunyuwariZeiritsu As Decimal,  _
                    ByVal ShunyuwariZeigaku As Decimal,  _
                    ByVal TotalChihoHojin As Decimal,  _
                    ByVal KasokeiriKojogaku As Decimal,  _
                    ByVal SozeiKojogaku As Decimal,  _
                    ByVal NofuChihoHojin As Decimal,  _
                    ByVal ZennendoFrom As Date,  _
                    ByVal ZennendoTo As Date,  _
                    ByVal Ho15no4Zeigaku As Decimal,  _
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
                    ByVal LastUpdateTime As Date) As M_HtsYoteiDofukenRow
            Dim rowM_HtsYoteiDofukenRow As M_HtsYoteiDofukenRow = CType(Me.NewRow,M_HtsYoteiDofukenRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TodofukenCode, TodofukenName, SeiriNumber, JimushoNumber, HojinNumber, ShinokuKbn, TeishutsuKenzeiName, TeishutsuKenzeiNameKbn, EltaxChihoKokyoCode, EltaxZeimuJimushoCode, SheitenAddress, SheitenAddressJigyosyoRendo, ShitenAddressKbn, HontenAddress, HontenAddressJigyosyoRendo, HontenAddressKbn, NozeichiTelShigai, NozeichiTelShinai, NozeichiTelBango, NozeichiTelKbn, NozeichiTelShigaiRendo, NozeichiTelShinaiRendo, NozeichiTelBangoRendo, HojinName, HojinNameKbn, HojinFurigana, HojinFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, KeiriSekininshaName, KeiriSekininshaNameKbn, KeiriSekininshaFurigana, KeiriSekininshaFuriganaKbn, JigyoShumoku, JigyoShumokuKbn, JigyoZeigaku, ZenTsukisu, ShotokuWarigaku, ShotokuWarigakuKbn, FukakachiWarigaku, FukakachiWarigakuKbn, ShihonWarigaku, ShihonWarigakuKbn, ShunyuWarigaku, ShunyuWarigakuKbn, ZenJigyonendoChihozeiTokubetsu, ChihoHojinzeiTokubetsuzeigaku, ChihoHojinzeiTokubetsuzeigakuKbn, YoteiShinkokuZeigaku, ShuseiJigyozeigaku, NoufuJigyozeigaku, ZennenShotokuTotal, ShotokuKingakuKazei, ShotokuKingakuZeigaku, ZennenShotokuUnder400Kazei, ZennenShotokuUnder400ZeiRitsu, ZennenShotokuUnder400Zeigaku, ZennenShotoku400To800Kazei, ZennenShotoku400To800ZeiRitsu, ZennenShotoku400To800Zeigaku, ZennenShotokuOver400Kazei, ZennenShotokuOver400ZeiRitsu, ZennenShotokuOver400Zeigaku, ZennenShotokuTotalazei, ZennenShotokuTotalZeigaku, ZennenShotokuKeigenZeiritsuKazei, ZennenShotokuKeigenZeiritsuZeiRitsu, ZennenShotokuKeigenZeiritsuZeigaku, ZennenFukakachiwariTotal, ZennenFukakachiwariKazei, ZennenFukakachiwariZeiritsu, ZennenFukakachiwariZeigaku, ZennenShihonwariTotal, ZennenShihonwariKazei, ZennenShihonwariZeiritsu, ZennenShihonwariZeigaku, ZennenShunyuwariTotal, ZennenShunyuwariKazei, ZennenShunyuwariZeiritsu, ZennenShunyuwariZeigaku, ZennenTotalJigyozei, ZennenKaiseiFusokuKojoGaku, ZennenJigyoTokuteiKifuKojoGaku, ZennenKasouKeiri, ZennenSozeiJoyaku, ZennenNofuJigyozei, ZennenNofuJigyozeiShotoku, ZennenNofuJigyozeiFukakachi, ZennenNofuJigyozeiShihon, ZennenNofuJigyozeiShunyu, TominzeiZennenHojinwari, TominzeiYoteiShinkoku, TominzeiYoteiShinkokuKbn, TominzeiShuseiToukiHojinzei, TominzeiNoufuHojinzei, TominzeiKintowariTsukisu, TominzeiKintowariCalc, TominzeiKintowariCalcKbn, TominzeiKintowariKingaku, TominzeiNoufuGaku, ZennenMeisaiHojinzeiKobetu, ZennenMeisaiHojinzeiKobetuKakko, ZennenMeisaiHojinzeiWarigaku, ZennenMeisaiTodofukenKifuKojoGaku, ZennenMeisaiForeignShotokuKojoGaku, ZennenMeisaiGaikokuHojinKojo, ZennenMeisaiKasouKeiri, ZennenMeisaiSozeiJoyaku, ZennenMeisaiNoufuHojinzei, ZennenMeisaiNoufuHojinzeiKbn, ZennenMeisaiLeaseHojinzei, ZennenMeisaiSashihikiHojinzeigaku, ShotokuwariKazei, ShotokuwariZeiritsu, ShotokuwariZeigaku, ShunyuwariKazei, ShunyuwariZeiritsu, ShunyuwariZeigaku, TotalChihoHojin, KasokeiriKojogaku, SozeiKojogaku, NofuChihoHojin, ZennendoFrom, ZennendoTo, Ho15no4Zeigaku, Bikou, HtsJimushoName, HtsJimushoNameKbn, KanyoZeirishiName, KanyoZeirishiNameKbn, KanyoZeirishiTel, KanyoZeirishiTelKbn, NofuTodofukenNumber, NofuKozaNumber, NofuKanyusha, NofuShoriJiko, NofuKanriNumber, NofuKanriNumberKbn, NofudofuHojinzei, NofudofuHojinzeiKbn, NofudofuKintowari, NofudofuKintowariKbn, NofudofuEntaikin, NofudofuTotal, NofuJigyoShotokuwari, NofuJigyoShotokuwariKbn, NofuJigyoFukakatiwari, NofuJigyoFukakatiwariKbn, NofuJigyoShihonwari, NofuJigyoShihonwariKbn, NofuJigyoShunyuwari, NofuJigyoShunyuwariKbn, NofuJigyoChihohojintokubetsu, NofuJigyoChihohojintokubetsuKbn, NofuJigyoChihohojintokubetsuTotal, NofuJigyoEntaikin, NofuJigyoKashoshinkokuKasan, NofuJigyoFushinkokuKasan, NofuJigyoJukasan, NofuJigyoTotal, Total, KazeiJimusho, NofuBankName, NofuShitenName, NofuTorimatomeZipCode, NofuTorimatome, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsYoteiDofukenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsYoteiDofukenRow)
            Return rowM_HtsYoteiDofukenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDTodofukenCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TodofukenCode As String) As M_HtsYoteiDofukenRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, TodofukenCode}),M_HtsYoteiDofukenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsYoteiDofukenDataTable = CType(MyBase.Clone,M_HtsYoteiDofukenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsYoteiDofukenDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB010CommonDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB010CommonRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnRangaiOver As Global.System.Data.DataColumn
        
        Private columnZeimushoName As Global.System.Data.DataColumn
        
        Private columnZeimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiZipCode As Global.System.Data.DataColumn
        
        Private columnNozeichiZipCodeKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiAddress1 As Global.System.Data.DataColumn
        
        Private columnNozeichiAddress2 As Global.System.Data.DataColumn
        
        Private columnNozeichiAddressKbn As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnTelKbn As Global.System.Data.DataColumn
        
        Private columnHojinFurigana As Global.System.Data.DataColumn
        
        Private columnHojinFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnHojinName As Global.System.Data.DataColumn
        
        Private columnHojinNameKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFurigana As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnDaihyosha As Global.System.Data.DataColumn
        
        Private columnDaihyoshaKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaZipCode As Global.System.Data.DataColumn
        
        Private columnDaihyoshaZipCodeKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddress1 As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddress1Kbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddress2 As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddress2Kbn As Global.System.Data.DataColumn
        
        Private columnZeiShoriShokan As Global.System.Data.DataColumn
        
        Private columnZeiShoriGyoshumoku As Global.System.Data.DataColumn
        
        Private columnZeiShoriGaikyosho As Global.System.Data.DataColumn
        
        Private columnZeiShoriYohi As Global.System.Data.DataColumn
        
        Private columnZeiShoriBeppyo As Global.System.Data.DataColumn
        
        Private columnJigyoShumokuName As Global.System.Data.DataColumn
        
        Private columnJigyoShumokuNameKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaName As Global.System.Data.DataColumn
        
        Private columnOldNozeichi As Global.System.Data.DataColumn
        
        Private columnTempuTaishakuKbn As Global.System.Data.DataColumn
        
        Private columnTempuSonekiCalcKbn As Global.System.Data.DataColumn
        
        Private columnTempuSonekiShobunKbn As Global.System.Data.DataColumn
        
        Private columnTempuKamouKbn As Global.System.Data.DataColumn
        
        Private columnTempuJigyoGaikyoKbn As Global.System.Data.DataColumn
        
        Private columnTempuKeiyakushoKbn As Global.System.Data.DataColumn
        
        Private columnTempuItenShisanKbn As Global.System.Data.DataColumn
        
        Private columnUriageKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyogakuTeishutsuKbn As Global.System.Data.DataColumn
        
        Private columnShomenTeishutsu30Jo As Global.System.Data.DataColumn
        
        Private columnShomenTeishutsu33Jo2 As Global.System.Data.DataColumn
        
        Private columnZeirishiho30Jo As Global.System.Data.DataColumn
        
        Private columnZeirishiho30JoKbn As Global.System.Data.DataColumn
        
        Private columnZeirishiho33Jo2 As Global.System.Data.DataColumn
        
        Private columnZeirishiho33Jo2Kbn As Global.System.Data.DataColumn
        
        Private columnKessanKakuteiDate As Global.System.Data.DataColumn
        
        Private columnHojinzeiShinkokusho As Global.System.Data.DataColumn
        
        Private columnHojinzeiShinkokushoKbn As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiShinkokusho As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiShinkokushoKbn As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiKisaiFuyoKbn As Global.System.Data.DataColumn
        
        Private columnZanyoZaisamBumpaiDate As Global.System.Data.DataColumn
        
        Private columnKaisaniDate As Global.System.Data.DataColumn
        
        Private columnKaisanShihonkin As Global.System.Data.DataColumn
        
        Private columnChukanHaitoDate As Global.System.Data.DataColumn
        
        Private columnKampuKinyuOutputKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumber As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYubinName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYubinChokinNumberF As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYubinChokinNumberR As Global.System.Data.DataColumn
        
        Private columnRangaiUnderUp As Global.System.Data.DataColumn
        
        Private columnRangaiUnderDown As Global.System.Data.DataColumn
        
        Private columnHtsJimushoName As Global.System.Data.DataColumn
        
        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnZeirishiName As Global.System.Data.DataColumn
        
        Private columnZeirishiNameKbn As Global.System.Data.DataColumn
        
        Private columnNofushoNofushoNumber As Global.System.Data.DataColumn
        
        Private columnNofushoZeimokuNumber As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoName As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoNumber As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofushoSeiriNumber As Global.System.Data.DataColumn
        
        Private columnNofushoSeiriNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofushoZeimokuName As Global.System.Data.DataColumn
        
        Private columnNofushoHonzeiKingaku As Global.System.Data.DataColumn
        
        Private columnNofushoHonzeiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnNofushoJukazeiKingaku As Global.System.Data.DataColumn
        
        Private columnNofushoKasanzeiGaitoKbn As Global.System.Data.DataColumn
        
        Private columnNofushoKasanzeiZeigaku As Global.System.Data.DataColumn
        
        Private columnNofushoRishigaku As Global.System.Data.DataColumn
        
        Private columnNofushoEntaigaku As Global.System.Data.DataColumn
        
        Private columnNofushoGokeigaku As Global.System.Data.DataColumn
        
        Private columnNofushoFromNoki As Global.System.Data.DataColumn
        
        Private columnNofushoToNoki As Global.System.Data.DataColumn
        
        Private columnNofushoAddress1 As Global.System.Data.DataColumn
        
        Private columnNofushoAddress2 As Global.System.Data.DataColumn
        
        Private columnNofushoAddressKbn As Global.System.Data.DataColumn
        
        Private columnNofushoTel As Global.System.Data.DataColumn
        
        Private columnNofushoTelKbn As Global.System.Data.DataColumn
        
        Private columnNofushoName As Global.System.Data.DataColumn
        
        Private columnNofushoNameKbn As Global.System.Data.DataColumn
        
        Private columnNofushoFurigana As Global.System.Data.DataColumn
        
        Private columnNofushoFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoNofushoNumber As Global.System.Data.DataColumn
        
        Private columnChihoNofushoZeimokuNumber As Global.System.Data.DataColumn
        
        Private columnChihoNofushoZeimushoName As Global.System.Data.DataColumn
        
        Private columnChihoNofushoZeimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoZeimushoNumber As Global.System.Data.DataColumn
        
        Private columnChihoNofushoZeimushoNumberKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoSeiriNumber As Global.System.Data.DataColumn
        
        Private columnChihoNofushoSeiriNumberKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoZeimokuName As Global.System.Data.DataColumn
        
        Private columnChihoNofushoHonzeiKingaku As Global.System.Data.DataColumn
        
        Private columnChihoNofushoHonzeiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoJukazeiKingaku As Global.System.Data.DataColumn
        
        Private columnChihoNofushoKasanzeiGaitoKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoKasanzeiZeigaku As Global.System.Data.DataColumn
        
        Private columnChihoNofushoRishigaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRangaiOver = MyBase.Columns("RangaiOver")
            Me.columnZeimushoName = MyBase.Columns("ZeimushoName")
            Me.columnZeimushoNameKbn = MyBase.Columns("ZeimushoNameKbn")
            Me.columnNozeichiZipCode = MyBase.Columns("NozeichiZipCode")
            Me.columnNozeichiZipCodeKbn = MyBase.Columns("NozeichiZipCodeKbn")
            Me.columnNozeichiAddress1 = MyBase.Columns("NozeichiAddress1")
            Me.columnNozeichiAddress2 = MyBase.Columns("NozeichiAddress2")
            Me.columnNozeichiAddressKbn = MyBase.Columns("NozeichiAddressKbn")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnTelKbn = MyBase.Columns("TelKbn")
            Me.columnHojinFurigana = MyBase.Columns("HojinFurigana")
            Me.columnHojinFuriganaKbn = MyBase.Columns("HojinFuriganaKbn")
            Me.columnHojinName = MyBase.Columns("HojinName")
            Me.columnHojinNameKbn = MyBase.Columns("HojinNameKbn")
            Me.columnDaihyoshaFurigana = MyBase.Columns("DaihyoshaFurigana")
            Me.columnDaihyoshaFuriganaKbn = MyBase.Columns("DaihyoshaFuriganaKbn")
            Me.columnDaihyosha = MyBase.Columns("Daihyosha")
            Me.columnDaihyoshaKbn = MyBase.Columns("DaihyoshaKbn")
            Me.columnDaihyoshaZipCode = MyBase.Columns("DaihyoshaZipCode")
            Me.columnDaihyoshaZipCodeKbn = MyBase.Columns("DaihyoshaZipCodeKbn")
            Me.columnDaihyoshaAddress1 = MyBase.Columns("DaihyoshaAddress1")
            Me.columnDaihyoshaAddress1Kbn = MyBase.Columns("DaihyoshaAddress1Kbn")
            Me.columnDaihyoshaAddress2 = MyBase.Columns("DaihyoshaAddress2")
            Me.columnDaihyoshaAddress2Kbn = MyBase.Columns("DaihyoshaAddress2Kbn")
            Me.columnZeiShoriShokan = MyBase.Columns("ZeiShoriShokan")
            Me.columnZeiShoriGyoshumoku = MyBase.Columns("ZeiShoriGyoshumoku")
            Me.columnZeiShoriGaikyosho = MyBase.Columns("ZeiShoriGaikyosho")
            Me.columnZeiShoriYohi = MyBase.Columns("ZeiShoriYohi")
            Me.columnZeiShoriBeppyo = MyBase.Columns("ZeiShoriBeppyo")
            Me.columnJigyoShumokuName = MyBase.Columns("JigyoShumokuName")
            Me.columnJigyoShumokuNameKbn = MyBase.Columns("JigyoShumokuNameKbn")
            Me.columnKeiriSekininshaName = MyBase.Columns("KeiriSekininshaName")
            Me.columnOldNozeichi = MyBase.Columns("OldNozeichi")
            Me.columnTempuTaishakuKbn = MyBase.Columns("TempuTaishakuKbn")
            Me.columnTempuSonekiCalcKbn = MyBase.Columns("TempuSonekiCalcKbn")
            Me.columnTempuSonekiShobunKbn = MyBase.Columns("TempuSonekiShobunKbn")
            Me.columnTempuKamouKbn = MyBase.Columns("TempuKamouKbn")
            Me.columnTempuJigyoGaikyoKbn = MyBase.Columns("TempuJigyoGaikyoKbn")
            Me.columnTempuKeiyakushoKbn = MyBase.Columns("TempuKeiyakushoKbn")
            Me.columnTempuItenShisanKbn = MyBase.Columns("TempuItenShisanKbn")
            Me.columnUriageKingaku = MyBase.Columns("UriageKingaku")
            Me.columnTekiyogakuTeishutsuKbn = MyBase.Columns("TekiyogakuTeishutsuKbn")
            Me.columnShomenTeishutsu30Jo = MyBase.Columns("ShomenTeishutsu30Jo")
            Me.columnShomenTeishutsu33Jo2 = MyBase.Columns("ShomenTeishutsu33Jo2")
            Me.columnZeirishiho30Jo = MyBase.Columns("Zeirishiho30Jo")
            Me.columnZeirishiho30JoKbn = MyBase.Columns("Zeirishiho30JoKbn")
            Me.columnZeirishiho33Jo2 = MyBase.Columns("Zeirishiho33Jo2")
            Me.columnZeirishiho33Jo2Kbn = MyBase.Columns("Zeirishiho33Jo2Kbn")
            Me.columnKessanKakuteiDate = MyBase.Columns("KessanKakuteiDate")
            Me.columnHojinzeiShinkokusho = MyBase.Columns("HojinzeiShinkokusho")
            Me.columnHojinzeiShinkokushoKbn = MyBase.Columns("HojinzeiShinkokushoKbn")
            Me.columnChihoHojinzeiShinkokusho = MyBase.Columns("ChihoHojinzeiShinkokusho")
            Me.columnChihoHojinzeiShinkokushoKbn = MyBase.Columns("ChihoHojinzeiShinkokushoKbn")
            Me.columnChihoHojinzeiKisaiFuyoKbn = MyBase.Columns("ChihoHojinzeiKisaiFuyoKbn")
            Me.columnZanyoZaisamBumpaiDate = MyBase.Columns("ZanyoZaisamBumpaiDate")
            Me.columnKaisaniDate = MyBase.Columns("KaisaniDate")
            Me.columnKaisanShihonkin = MyBase.Columns("KaisanShihonkin")
            Me.columnChukanHaitoDate = MyBase.Columns("ChukanHaitoDate")
            Me.columnKampuKinyuOutputKbn = MyBase.Columns("KampuKinyuOutputKbn")
            Me.columnKampuKinyuBankName = MyBase.Columns("KampuKinyuBankName")
            Me.columnKampuKinyuBankKbn = MyBase.Columns("KampuKinyuBankKbn")
            Me.columnKampuKinyuShitenName = MyBase.Columns("KampuKinyuShitenName")
            Me.columnKampuKinyuShitenKbn = MyBase.Columns("KampuKinyuShitenKbn")
            Me.columnKampuKinyuYokinName = MyBase.Columns("KampuKinyuYokinName")
            Me.columnKampuKinyuKozaNumber = MyBase.Columns("KampuKinyuKozaNumber")
            Me.columnKampuKinyuYubinName = MyBase.Columns("KampuKinyuYubinName")
            Me.columnKampuKinyuYubinChokinNumberF = MyBase.Columns("KampuKinyuYubinChokinNumberF")
            Me.columnKampuKinyuYubinChokinNumberR = MyBase.Columns("KampuKinyuYubinChokinNumberR")
            Me.columnRangaiUnderUp = MyBase.Columns("RangaiUnderUp")
            Me.columnRangaiUnderDown = MyBase.Columns("RangaiUnderDown")
            Me.columnHtsJimushoName = MyBase.Columns("HtsJimushoName")
            Me.columnHtsJimushoNameKbn = MyBase.Columns("HtsJimushoNameKbn")
            Me.columnZeirishiName = MyBase.Columns("ZeirishiName")
            Me.columnZeirishiNameKbn = MyBase.Columns("ZeirishiNameKbn")
            Me.columnNofushoNofushoNumber = MyBase.Columns("NofushoNofushoNumber")
            Me.columnNofushoZeimokuNumber = MyBase.Columns("NofushoZeimokuNumber")
            Me.columnNofushoZeimushoName = MyBase.Columns("NofushoZeimushoName")
            Me.columnNofushoZeimushoNameKbn = MyBase.Columns("NofushoZeimushoNameKbn")
            Me.columnNofushoZeimushoNumber = MyBase.Columns("NofushoZeimushoNumber")
            Me.columnNofushoZeimushoNumberKbn = MyBase.Columns("NofushoZeimushoNumberKbn")
            Me.columnNofushoSeiriNumber = MyBase.Columns("NofushoSeiriNumber")
            Me.columnNofushoSeiriNumberKbn = MyBase.Columns("NofushoSeiriNumberKbn")
            Me.columnNofushoZeimokuName = MyBase.Columns("NofushoZeimokuName")
            Me.columnNofushoHonzeiKingaku = MyBase.Columns("NofushoHonzeiKingaku")
            Me.columnNofushoHonzeiKingakuKbn = MyBase.Columns("NofushoHonzeiKingakuKbn")
            Me.columnNofushoJukazeiKingaku = MyBase.Columns("NofushoJukazeiKingaku")
            Me.columnNofushoKasanzeiGaitoKbn = MyBase.Columns("NofushoKasanzeiGaitoKbn")
            Me.columnNofushoKasanzeiZeigaku = MyBase.Columns("NofushoKasanzeiZeigaku")
            Me.columnNofushoRishigaku = MyBase.Columns("NofushoRishigaku")
            Me.columnNofushoEntaigaku = MyBase.Columns("NofushoEntaigaku")
            Me.columnNofushoGokeigaku = MyBase.Columns("NofushoGokeigaku")
            Me.columnNofushoFromNoki = MyBase.Columns("NofushoFromNoki")
            Me.columnNofushoToNoki = MyBase.Columns("NofushoToNoki")
            Me.columnNofushoAddress1 = MyBase.Columns("NofushoAddress1")
            Me.columnNofushoAddress2 = MyBase.Columns("NofushoAddress2")
            Me.columnNofushoAddressKbn = MyBase.Columns("NofushoAddressKbn")
            Me.columnNofushoTel = MyBase.Columns("NofushoTel")
            Me.columnNofushoTelKbn = MyBase.Columns("NofushoTelKbn")
            Me.columnNofushoName = MyBase.Columns("NofushoName")
            Me.columnNofushoNameKbn = MyBase.Columns("NofushoNameKbn")
            Me.columnNofushoFurigana = MyBase.Columns("NofushoFurigana")
            Me.columnNofushoFuriganaKbn = MyBase.Columns("NofushoFuriganaKbn")
            Me.columnChihoNofushoNofushoNumber = MyBase.Columns("ChihoNofushoNofushoNumber")
            Me.columnChihoNofushoZeimokuNumber = MyBase.Columns("ChihoNofushoZeimokuNumber")
            Me.columnChihoNofushoZeimushoName = MyBase.Columns("ChihoNofushoZeimushoName")
            Me.columnChihoNofushoZeimushoNameKbn = MyBase.Columns("ChihoNofushoZeimushoNameKbn")
            Me.columnChihoNofushoZeimushoNumber = MyBase.Columns("ChihoNofushoZeimushoNumber")
            Me.columnChihoNofushoZeimushoNumberKbn = MyBase.Columns("ChihoNofushoZeimushoNumberKbn")
            Me.columnChihoNofushoSeiriNumber = MyBase.Columns("ChihoNofushoSeiriNumber")
            Me.columnChihoNofushoSeiriNumberKbn = MyBase.Columns("ChihoNofushoSeiriNumberKbn")
            Me.columnChihoNofushoZeimokuName = MyBase.Columns("ChihoNofushoZeimokuName")
            Me.columnChihoNofushoHonzeiKingaku = MyBase.Columns("ChihoNofushoHonzeiKingaku")
            Me.columnChihoNofushoHonzeiKingakuKbn = MyBase.Columns("ChihoNofushoHonzeiKingakuKbn")
            Me.columnChihoNofushoJukazeiKingaku = MyBase.Columns("ChihoNofushoJukazeiKingaku")
            Me.columnChihoNofushoKasanzeiGaitoKbn = MyBase.Columns("ChihoNofushoKasanzeiGaitoKbn")
            Me.columnChihoNofushoKasanzeiZeigaku = MyBase.Columns("ChihoNofushoKasanzeiZeigaku")
            Me.columnChihoNofushoRishigaku = MyBase.Columns("ChihoNofushoRishigaku")
            Me.columnChihoNofushoEntaigaku = MyBase.Columns("ChihoNofushoEntaigaku")
            Me.columnChihoNofushoGokeigaku = MyBase.Columns("ChihoNofushoGokeigaku")
            Me.columnChihoNofushoFromNoki = MyBase.Columns("ChihoNofushoFromNoki")
            Me.columnChihoNofushoToNoki = MyBase.Columns("ChihoNofushoToNoki")
            Me.columnChihoNofushoAddress1 = MyBase.Columns("ChihoNofushoAddress1")
            Me.columnChihoNofushoAddress2 = MyBase.Columns("ChihoNofushoAddress2")
            Me.columnChihoNofushoAddressKbn = MyBase.Columns("ChihoNofushoAddressKbn")
            Me.columnChihoNofushoTel = MyBase.Columns("ChihoNofushoTel")
            Me.columnChihoNofushoTelKbn = MyBase.Columns("ChihoNofushoTelKbn")
            Me.columnChihoNofushoName = MyBase.Columns("ChihoNofushoName")
            Me.columnChihoNofushoNameKbn = MyBase.Columns("ChihoNofushoNameKbn")
            Me.columnChihoNofushoFurigana = MyBase.Columns("ChihoNofushoFurigana")
            Me.columnChihoNofushoFuriganaKbn = MyBase.Columns("ChihoNofushoFuriganaKbn")
            Me.columnEtaxKampukinTuchiKbn = MyBase.Columns("EtaxKampukinTuchiKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

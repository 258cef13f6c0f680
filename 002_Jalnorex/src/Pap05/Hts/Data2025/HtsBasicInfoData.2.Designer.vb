Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsBasicInfoRow)
        
        Public Event M_HtsBasicInfoRowChanging As M_HtsBasicInfoRowChangeEventHandler
        
        Public Event M_HtsBasicInfoRowChanged As M_HtsBasicInfoRowChangeEventHandler
        
        Public Event M_HtsBasicInfoRowDeleting As M_HtsBasicInfoRowChangeEventHandler
        
        Public Event M_HtsBasicInfoRowDeleted As M_HtsBasicInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnHojinKbn = New Global.System.Data.DataColumn("HojinKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinKbn)
            Me.columnShinkokuKbn = New Global.System.Data.DataColumn("ShinkokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokuKbn)
            Me.columnHiChushoHojinKbn = New Global.System.Data.DataColumn("HiChushoHojinKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiChushoHojinKbn)
            Me.columnSeisanHojinKbn = New Global.System.Data.DataColumn("SeisanHojinKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeisanHojinKbn)
            Me.columnFutsuHojinIppanShadanKbn = New Global.System.Data.DataColumn("FutsuHojinIppanShadanKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutsuHojinIppanShadanKbn)
            Me.columnKoekiHojinKoekiShadanKbn = New Global.System.Data.DataColumn("KoekiHojinKoekiShadanKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoekiHojinKoekiShadanKbn)
            Me.columnKoekiHojinIppanShadanKbn = New Global.System.Data.DataColumn("KoekiHojinIppanShadanKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoekiHojinIppanShadanKbn)
            Me.columnChukanCalcDateFrom = New Global.System.Data.DataColumn("ChukanCalcDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanCalcDateFrom)
            Me.columnChukanCalcDateTo = New Global.System.Data.DataColumn("ChukanCalcDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanCalcDateTo)
            Me.columnZenkikijungaku = New Global.System.Data.DataColumn("Zenkikijungaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkikijungaku)
            Me.columnJigyoNendoTsukiRoundUp = New Global.System.Data.DataColumn("JigyoNendoTsukiRoundUp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoTsukiRoundUp)
            Me.columnJigyoNendoTsukiRoundUpKbn = New Global.System.Data.DataColumn("JigyoNendoTsukiRoundUpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoTsukiRoundUpKbn)
            Me.columnJigyoNendoTsukiRoundDown = New Global.System.Data.DataColumn("JigyoNendoTsukiRoundDown", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoTsukiRoundDown)
            Me.columnJigyoNendoTsukiRoundDownKbn = New Global.System.Data.DataColumn("JigyoNendoTsukiRoundDownKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoTsukiRoundDownKbn)
            Me.columnGyoshukbn = New Global.System.Data.DataColumn("Gyoshukbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoshukbn)
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnDenkiKyokyuGyoKbn = New Global.System.Data.DataColumn("DenkiKyokyuGyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenkiKyokyuGyoKbn)
            Me.columnTekiyoJigyoBunkatsuKijunKbn = New Global.System.Data.DataColumn("TekiyoJigyoBunkatsuKijunKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJigyoBunkatsuKijunKbn)
            Me.columnBunkatsuKijunTani1 = New Global.System.Data.DataColumn("BunkatsuKijunTani1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunkatsuKijunTani1)
            Me.columnBunkatsuKijunTani2 = New Global.System.Data.DataColumn("BunkatsuKijunTani2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunkatsuKijunTani2)
            Me.columnGaikeiKazeiAutoKbn = New Global.System.Data.DataColumn("GaikeiKazeiAutoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikeiKazeiAutoKbn)
            Me.columnGaikeiKazeiKbn = New Global.System.Data.DataColumn("GaikeiKazeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikeiKazeiKbn)
            Me.columnGaikeiKazeiSeisanIgaiKbn = New Global.System.Data.DataColumn("GaikeiKazeiSeisanIgaiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikeiKazeiSeisanIgaiKbn)
            Me.columnZenkiGaikeiKazeiKbn = New Global.System.Data.DataColumn("ZenkiGaikeiKazeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGaikeiKazeiKbn)
            Me.columnShihonJoyokinGaku = New Global.System.Data.DataColumn("ShihonJoyokinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonJoyokinGaku)
            Me.columnShihonShihonJoyokinGassanGaku = New Global.System.Data.DataColumn("ShihonShihonJoyokinGassanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonShihonJoyokinGassanGaku)
            Me.columnKaisanShihonJoyokinGaku = New Global.System.Data.DataColumn("KaisanShihonJoyokinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisanShihonJoyokinGaku)
            Me.columnKaisanShihonShihonJoyokinGassanGaku = New Global.System.Data.DataColumn("KaisanShihonShihonJoyokinGassanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisanShihonShihonJoyokinGassanGaku)
            Me.columnChukanKakuteiTotal = New Global.System.Data.DataColumn("ChukanKakuteiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanKakuteiTotal)
            Me.columnKenzanSagaku = New Global.System.Data.DataColumn("KenzanSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenzanSagaku)
            Me.columnKanpzeikinSagaku = New Global.System.Data.DataColumn("KanpzeikinSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanpzeikinSagaku)
            Me.columnNofuNendoEra = New Global.System.Data.DataColumn("NofuNendoEra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuNendoEra)
            Me.columnNofuNendo = New Global.System.Data.DataColumn("NofuNendo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuNendo)
            Me.columnNofuNendoKbn = New Global.System.Data.DataColumn("NofuNendoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuNendoKbn)
            Me.columnNokigen = New Global.System.Data.DataColumn("Nokigen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNokigen)
            Me.columnNokigenKakutei = New Global.System.Data.DataColumn("NokigenKakutei", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNokigenKakutei)
            Me.columnNokigenChukanYotei = New Global.System.Data.DataColumn("NokigenChukanYotei", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNokigenChukanYotei)
            Me.columnNokigenShuseiKoseiKettei = New Global.System.Data.DataColumn("NokigenShuseiKoseiKettei", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNokigenShuseiKoseiKettei)
            Me.columnNokigenOther = New Global.System.Data.DataColumn("NokigenOther", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNokigenOther)
            Me.columnNokigenNyuryokushinai = New Global.System.Data.DataColumn("NokigenNyuryokushinai", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNokigenNyuryokushinai)
            Me.columnNofuShinkokuKbn = New Global.System.Data.DataColumn("NofuShinkokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShinkokuKbn)
            Me.columnNofuShinkokuName = New Global.System.Data.DataColumn("NofuShinkokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuShinkokuName)
            Me.columnTokiriekiInyoKbn = New Global.System.Data.DataColumn("TokiriekiInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiriekiInyoKbn)
            Me.columnKashidaoreHikiateInyoKbn = New Global.System.Data.DataColumn("KashidaoreHikiateInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreHikiateInyoKbn)
            Me.columnHenpinInyoKbn = New Global.System.Data.DataColumn("HenpinInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenpinInyoKbn)
            Me.columnKashidaoreInyoKbn = New Global.System.Data.DataColumn("KashidaoreInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreInyoKbn)
            Me.columnKosaihiInyoKbn = New Global.System.Data.DataColumn("KosaihiInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKosaihiInyoKbn)
            Me.columnZaiUriageKbn = New Global.System.Data.DataColumn("ZaiUriageKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUriageKbn)
            Me.columnZaiNozeiJutoKinKbn = New Global.System.Data.DataColumn("ZaiNozeiJutoKinKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiNozeiJutoKinKbn)
            Me.columnShogakuShisanInyoKbn = New Global.System.Data.DataColumn("ShogakuShisanInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShogakuShisanInyoKbn)
            Me.columnIkkatsuShisanInyoKbn = New Global.System.Data.DataColumn("IkkatsuShisanInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkkatsuShisanInyoKbn)
            Me.columnLeaseShisanInyoKbn = New Global.System.Data.DataColumn("LeaseShisanInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseShisanInyoKbn)
            Me.columnTeigakuShisanInyoKbn = New Global.System.Data.DataColumn("TeigakuShisanInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeigakuShisanInyoKbn)
            Me.columnTeiritsuShisanInyoKbn = New Global.System.Data.DataColumn("TeiritsuShisanInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeiritsuShisanInyoKbn)
            Me.columnKurinobeKintoInyoKbn = New Global.System.Data.DataColumn("KurinobeKintoInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurinobeKintoInyoKbn)
            Me.columnKurinobeIchijiInyoKbn = New Global.System.Data.DataColumn("KurinobeIchijiInyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurinobeIchijiInyoKbn)
            Me.columnB16InyoStyleKbn = New Global.System.Data.DataColumn("B16InyoStyleKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16InyoStyleKbn)
            Me.columnShikenKenkyuhiKbn = New Global.System.Data.DataColumn("ShikenKenkyuhiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikenKenkyuhiKbn)
            Me.columnShikenKenkyuhiChohyoKbn = New Global.System.Data.DataColumn("ShikenKenkyuhiChohyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikenKenkyuhiChohyoKbn)
            Me.columnKyuyoShikyugakuKbn = New Global.System.Data.DataColumn("KyuyoShikyugakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyoShikyugakuKbn)
            Me.columnKyuyoShikyugakuChohyoKbn = New Global.System.Data.DataColumn("KyuyoShikyugakuChohyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyoShikyugakuChohyoKbn)
            Me.columnShikenKenkyuhiKakuteiGaku = New Global.System.Data.DataColumn("ShikenKenkyuhiKakuteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikenKenkyuhiKakuteiGaku)
            Me.columnB06x08Kbn = New Global.System.Data.DataColumn("B06x08Kbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB06x08Kbn)
            Me.columnB06x08ChohyoKbn = New Global.System.Data.DataColumn("B06x08ChohyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB06x08ChohyoKbn)
            Me.columnShikenKenkyuhi = New Global.System.Data.DataColumn("ShikenKenkyuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikenKenkyuhi)
            Me.columnTokubetsuKenkyuhiIgai = New Global.System.Data.DataColumn("TokubetsuKenkyuhiIgai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokubetsuKenkyuhiIgai)
            Me.columnTokuteiZeigakuKojoKiteiTekiyoKahi = New Global.System.Data.DataColumn("TokuteiZeigakuKojoKiteiTekiyoKahi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiZeigakuKojoKiteiTekiyoKahi)
            Me.columnKokunaiSetsubiToshiGaku = New Global.System.Data.DataColumn("KokunaiSetsubiToshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokunaiSetsubiToshiGaku)
            Me.columnB16BikoKbn = New Global.System.Data.DataColumn("B16BikoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB16BikoKbn)
            Me.columnShogakuShisanTotal = New Global.System.Data.DataColumn("ShogakuShisanTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShogakuShisanTotal)
            Me.columnKimatsuShihonGassan = New Global.System.Data.DataColumn("KimatsuShihonGassan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuShihonGassan)
            Me.columnRuisekiMushoZoshiGaku = New Global.System.Data.DataColumn("RuisekiMushoZoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiMushoZoshiGaku)
            Me.columnRuisekiMushoGenshiGaku = New Global.System.Data.DataColumn("RuisekiMushoGenshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiMushoGenshiGaku)
            Me.columnKimatsuShihonTotal = New Global.System.Data.DataColumn("KimatsuShihonTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuShihonTotal)
            Me.columnZenkiShisanOver = New Global.System.Data.DataColumn("ZenkiShisanOver", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShisanOver)
            Me.columnZenkiShisanOverKbn = New Global.System.Data.DataColumn("ZenkiShisanOverKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShisanOverKbn)
            Me.columnZenkiShisanUnder = New Global.System.Data.DataColumn("ZenkiShisanUnder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShisanUnder)
            Me.columnZenkiShisanTsumitate = New Global.System.Data.DataColumn("ZenkiShisanTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShisanTsumitate)
            Me.columnZenKimatsuShihonGassan = New Global.System.Data.DataColumn("ZenKimatsuShihonGassan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenKimatsuShihonGassan)
            Me.columnZenkiShisanTotal = New Global.System.Data.DataColumn("ZenkiShisanTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShisanTotal)
            Me.columnZaiInyoKbn = New Global.System.Data.DataColumn("ZaiInyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiInyoKbn)
            Me.columnZaiNozeiJutoKinInitKbn = New Global.System.Data.DataColumn("ZaiNozeiJutoKinInitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiNozeiJutoKinInitKbn)
            Me.columnLeaseUmuKbn = New Global.System.Data.DataColumn("LeaseUmuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseUmuKbn)
            Me.columnDateIkoUmuKbn = New Global.System.Data.DataColumn("DateIkoUmuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateIkoUmuKbn)
            Me.columnReserveVarcharField1 = New Global.System.Data.DataColumn("ReserveVarcharField1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveVarcharField1)
            Me.columnReserveDecimalField1 = New Global.System.Data.DataColumn("ReserveDecimalField1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveDecimalField1)
            Me.columnReserveBitField1 = New Global.System.Data.DataColumn("ReserveBitField1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveBitField1)
            Me.columnReserveDateField1 = New Global.System.Data.DataColumn("ReserveDateField1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveDateField1)
            Me.columnReserveVarcharField2 = New Global.System.Data.DataColumn("ReserveVarcharField2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveVarcharField2)
            Me.columnReserveDecimalField2 = New Global.System.Data.DataColumn("ReserveDecimalField2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveDecimalField2)
            Me.columnReserveBitField2 = New Global.System.Data.DataColumn("ReserveBitField2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveBitField2)
            Me.columnReserveDateField2 = New Global.System.Data.DataColumn("ReserveDateField2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveDateField2)
            Me.columnUpdateVersion = New Global.System.Data.DataColumn("UpdateVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateVersion)
            Me.columnConvertFlg = New Global.System.Data.DataColumn("ConvertFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConvertFlg)
            Me.columnConvertFlg2 = New Global.System.Data.DataColumn("ConvertFlg2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConvertFlg2)
            Me.columnJigyoZeiritsuHenkoFlg = New Global.System.Data.DataColumn("JigyoZeiritsuHenkoFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoZeiritsuHenkoFlg)
            Me.columnJigyoZeiritsuHenkoFlg2 = New Global.System.Data.DataColumn("JigyoZeiritsuHenkoFlg2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoZeiritsuHenkoFlg2)
            Me.columnJigyoZeiritsuHenkoFlg3 = New Global.System.Data.DataColumn("JigyoZeiritsuHenkoFlg3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoZeiritsuHenkoFlg3)
            Me.columnHojinYoshikiSelectKbn = New Global.System.Data.DataColumn("HojinYoshikiSelectKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinYoshikiSelectKbn)
            Me.columnChihoYoshikiSelectKbn = New Global.System.Data.DataColumn("ChihoYoshikiSelectKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoYoshikiSelectKbn)
            Me.columnFukinitsuMessageFlg = New Global.System.Data.DataColumn("FukinitsuMessageFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukinitsuMessageFlg)
            Me.columnGyoseikuErrorFlg = New Global.System.Data.DataColumn("GyoseikuErrorFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoseikuErrorFlg)
            Me.columnAutoCreateZeiritsuHenkoFlg = New Global.System.Data.DataColumn("AutoCreateZeiritsuHenkoFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoCreateZeiritsuHenkoFlg)
            Me.columnGaikeiKaiseiInfoFlg = New Global.System.Data.DataColumn("GaikeiKaiseiInfoFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikeiKaiseiInfoFlg)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsBasicInfoRow() As M_HtsBasicInfoRow
            Return CType(Me.NewRow,M_HtsBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsBasicInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsBasicInfoRowChanged(Me, New M_HtsBasicInfoRowChangeEvent(CType(e.Row,M_HtsBasicInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsBasicInfoRowChanging(Me, New M_HtsBasicInfoRowChangeEvent(CType(e.Row,M_HtsBasicInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsBasicInfoRowDeleted(Me, New M_HtsBasicInfoRowChangeEvent(CType(e.Row,M_HtsBasicInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsBasicInfoRowDeleting(Me, New M_HtsBasicInfoRowChangeEvent(CType(e.Row,M_HtsBasicInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsBasicInfoRow(ByVal row As M_HtsBasicInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace

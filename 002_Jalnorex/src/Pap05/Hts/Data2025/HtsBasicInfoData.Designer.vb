Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsBasicInfoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnHojinKbn As Global.System.Data.DataColumn
        
        Private columnShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnHiChushoHojinKbn As Global.System.Data.DataColumn
        
        Private columnSeisanHojinKbn As Global.System.Data.DataColumn
        
        Private columnFutsuHojinIppanShadanKbn As Global.System.Data.DataColumn
        
        Private columnKoekiHojinKoekiShadanKbn As Global.System.Data.DataColumn
        
        Private columnKoekiHojinIppanShadanKbn As Global.System.Data.DataColumn
        
        Private columnChukanCalcDateFrom As Global.System.Data.DataColumn
        
        Private columnChukanCalcDateTo As Global.System.Data.DataColumn
        
        Private columnZenkikijungaku As Global.System.Data.DataColumn
        
        Private columnJigyoNendoTsukiRoundUp As Global.System.Data.DataColumn
        
        Private columnJigyoNendoTsukiRoundUpKbn As Global.System.Data.DataColumn
        
        Private columnJigyoNendoTsukiRoundDown As Global.System.Data.DataColumn
        
        Private columnJigyoNendoTsukiRoundDownKbn As Global.System.Data.DataColumn
        
        Private columnGyoshukbn As Global.System.Data.DataColumn
        
        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn
        
        Private columnDenkiKyokyuGyoKbn As Global.System.Data.DataColumn
        
        Private columnTekiyoJigyoBunkatsuKijunKbn As Global.System.Data.DataColumn
        
        Private columnBunkatsuKijunTani1 As Global.System.Data.DataColumn
        
        Private columnBunkatsuKijunTani2 As Global.System.Data.DataColumn
        
        Private columnGaikeiKazeiAutoKbn As Global.System.Data.DataColumn
        
        Private columnGaikeiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnGaikeiKazeiSeisanIgaiKbn As Global.System.Data.DataColumn
        
        Private columnZenkiGaikeiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnShihonJoyokinGaku As Global.System.Data.DataColumn
        
        Private columnShihonShihonJoyokinGassanGaku As Global.System.Data.DataColumn
        
        Private columnKaisanShihonJoyokinGaku As Global.System.Data.DataColumn
        
        Private columnKaisanShihonShihonJoyokinGassanGaku As Global.System.Data.DataColumn
        
        Private columnChukanKakuteiTotal As Global.System.Data.DataColumn
        
        Private columnKenzanSagaku As Global.System.Data.DataColumn
        
        Private columnKanpzeikinSagaku As Global.System.Data.DataColumn
        
        Private columnNofuNendoEra As Global.System.Data.DataColumn
        
        Private columnNofuNendo As Global.System.Data.DataColumn
        
        Private columnNofuNendoKbn As Global.System.Data.DataColumn
        
        Private columnNokigen As Global.System.Data.DataColumn
        
        Private columnNokigenKakutei As Global.System.Data.DataColumn
        
        Private columnNokigenChukanYotei As Global.System.Data.DataColumn
        
        Private columnNokigenShuseiKoseiKettei As Global.System.Data.DataColumn
        
        Private columnNokigenOther As Global.System.Data.DataColumn
        
        Private columnNokigenNyuryokushinai As Global.System.Data.DataColumn
        
        Private columnNofuShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnNofuShinkokuName As Global.System.Data.DataColumn
        
        Private columnTokiriekiInyoKbn As Global.System.Data.DataColumn
        
        Private columnKashidaoreHikiateInyoKbn As Global.System.Data.DataColumn
        
        Private columnHenpinInyoKbn As Global.System.Data.DataColumn
        
        Private columnKashidaoreInyoKbn As Global.System.Data.DataColumn
        
        Private columnKosaihiInyoKbn As Global.System.Data.DataColumn
        
        Private columnZaiUriageKbn As Global.System.Data.DataColumn
        
        Private columnZaiNozeiJutoKinKbn As Global.System.Data.DataColumn
        
        Private columnShogakuShisanInyoKbn As Global.System.Data.DataColumn
        
        Private columnIkkatsuShisanInyoKbn As Global.System.Data.DataColumn
        
        Private columnLeaseShisanInyoKbn As Global.System.Data.DataColumn
        
        Private columnTeigakuShisanInyoKbn As Global.System.Data.DataColumn
        
        Private columnTeiritsuShisanInyoKbn As Global.System.Data.DataColumn
        
        Private columnKurinobeKintoInyoKbn As Global.System.Data.DataColumn
        
        Private columnKurinobeIchijiInyoKbn As Global.System.Data.DataColumn
        
        Private columnB16InyoStyleKbn As Global.System.Data.DataColumn
        
        Private columnShikenKenkyuhiKbn As Global.System.Data.DataColumn
        
        Private columnShikenKenkyuhiChohyoKbn As Global.System.Data.DataColumn
        
        Private columnKyuyoShikyugakuKbn As Global.System.Data.DataColumn
        
        Private columnKyuyoShikyugakuChohyoKbn As Global.System.Data.DataColumn
        
        Private columnShikenKenkyuhiKakuteiGaku As Global.System.Data.DataColumn
        
        Private columnB06x08Kbn As Global.System.Data.DataColumn
        
        Private columnB06x08ChohyoKbn As Global.System.Data.DataColumn
        
        Private columnShikenKenkyuhi As Global.System.Data.DataColumn
        
        Private columnTokubetsuKenkyuhiIgai As Global.System.Data.DataColumn
        
        Private columnTokuteiZeigakuKojoKiteiTekiyoKahi As Global.System.Data.DataColumn
        
        Private columnKokunaiSetsubiToshiGaku As Global.System.Data.DataColumn
        
        Private columnB16BikoKbn As Global.System.Data.DataColumn
        
        Private columnShogakuShisanTotal As Global.System.Data.DataColumn
        
        Private columnKimatsuShihonGassan As Global.System.Data.DataColumn
        
        Private columnRuisekiMushoZoshiGaku As Global.System.Data.DataColumn
        
        Private columnRuisekiMushoGenshiGaku As Global.System.Data.DataColumn
        
        Private columnKimatsuShihonTotal As Global.System.Data.DataColumn
        
        Private columnZenkiShisanOver As Global.System.Data.DataColumn
        
        Private columnZenkiShisanOverKbn As Global.System.Data.DataColumn
        
        Private columnZenkiShisanUnder As Global.System.Data.DataColumn
        
        Private columnZenkiShisanTsumitate As Global.System.Data.DataColumn
        
        Private columnZenKimatsuShihonGassan As Global.System.Data.DataColumn
        
        Private columnZenkiShisanTotal As Global.System.Data.DataColumn
        
        Private columnZaiInyoKbn As Global.System.Data.DataColumn
        
        Private columnZaiNozeiJutoKinInitKbn As Global.System.Data.DataColumn
        
        Private columnLeaseUmuKbn As Global.System.Data.DataColumn
        
        Private columnDateIkoUmuKbn As Global.System.Data.DataColumn
        
        Private columnReserveVarcharField1 As Global.System.Data.DataColumn
        
        Private columnReserveDecimalField1 As Global.System.Data.DataColumn
        
        Private columnReserveBitField1 As Global.System.Data.DataColumn
        
        Private columnReserveDateField1 As Global.System.Data.DataColumn
        
        Private columnReserveVarcharField2 As Global.System.Data.DataColumn
        
        Private columnReserveDecimalField2 As Global.System.Data.DataColumn
        
        Private columnReserveBitField2 As Global.System.Data.DataColumn
        
        Private columnReserveDateField2 As Global.System.Data.DataColumn
        
        Private columnUpdateVersion As Global.System.Data.DataColumn
        
        Private columnConvertFlg As Global.System.Data.DataColumn
        
        Private columnConvertFlg2 As Global.System.Data.DataColumn
        
        Private columnJigyoZeiritsuHenkoFlg As Global.System.Data.DataColumn
        
        Private columnJigyoZeiritsuHenkoFlg2 As Global.System.Data.DataColumn
        
        Private columnJigyoZeiritsuHenkoFlg3 As Global.System.Data.DataColumn
        
        Private columnHojinYoshikiSelectKbn As Global.System.Data.DataColumn
        
        Private columnChihoYoshikiSelectKbn As Global.System.Data.DataColumn
        
        Private columnFukinitsuMessageFlg As Global.System.Data.DataColumn
        
        Private columnGyoseikuErrorFlg As Global.System.Data.DataColumn
        
        Private columnAutoCreateZeiritsuHenkoFlg As Global.System.Data.DataColumn
        
        Private columnGaikeiKaiseiInfoFlg As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsBasicInfoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal HojinKbn As String,  _
                    ByVal ShinkokuKbn As String,  _
                    ByVal HiChushoHojinKbn As String,  _
                    ByVal SeisanHojinKbn As String,  _
                    ByVal FutsuHojinIppanShadanKbn As Boolean,  _
                    ByVal KoekiHojinKoekiShadanKbn As Boolean,  _
                    ByVal KoekiHojinIppanShadanKbn As Boolean,  _
                    ByVal ChukanCalcDateFrom As Date,  _
                    ByVal ChukanCalcDateTo As Date,  _
                    ByVal Zenkikijungaku As Decimal,  _
                    ByVal JigyoNendoTsukiRoundUp As Integer,  _
                    ByVal JigyoNendoTsukiRoundUpKbn As Boolean,  _
                    ByVal JigyoNendoTsukiRoundDown As Integer,  _
                    ByVal JigyoNendoTsukiRoundDownKbn As Boolean,  _
                    ByVal Gyoshukbn As Boolean,  _
                    ByVal JigyoYoshikiKbn As String,  _
                    ByVal DenkiKyokyuGyoKbn As Boolean,  _
                    ByVal TekiyoJigyoBunkatsuKijunKbn As String,  _
                    ByVal BunkatsuKijunTani1 As String,  _
                    ByVal BunkatsuKijunTani2 As String,  _
                    ByVal GaikeiKazeiAutoKbn As String,  _
                    ByVal GaikeiKazeiKbn As Boolean,  _
                    ByVal GaikeiKazeiSeisanIgaiKbn As Boolean,  _
                    ByVal ZenkiGaikeiKazeiKbn As Boolean,  _
                    ByVal ShihonJoyokinGaku As Decimal,  _
                    ByVal ShihonShihonJoyokinGassanGaku As Decimal,  _
                    ByVal KaisanShihonJoyokinGaku As Decimal,  _
                    ByVal KaisanShihonShihonJoyokinGassanGaku As Decimal,  _
                    ByVal ChukanKakuteiTotal As Decimal,  _
                    ByVal KenzanSagaku As Decimal,  _
                    ByVal KanpzeikinSagaku As Decimal,  _
                    ByVal NofuNendoEra As Integer,  _
                    ByVal NofuNendo As Integer,  _
                    ByVal NofuNendoKbn As Boolean,  _
                    ByVal Nokigen As Date,  _
                    ByVal NokigenKakutei As Date,  _
                    ByVal NokigenChukanYotei As Date,  _
                    ByVal NokigenShuseiKoseiKettei As Date,  _
                    ByVal NokigenOther As Date,  _
                    ByVal NokigenNyuryokushinai As Boolean,  _
                    ByVal NofuShinkokuKbn As String,  _
                    ByVal NofuShinkokuName As String,  _
                    ByVal TokiriekiInyoKbn As Boolean,  _
                    ByVal KashidaoreHikiateInyoKbn As Boolean,  _
                    ByVal HenpinInyoKbn As Boolean,  _
                    ByVal KashidaoreInyoKbn As Boolean,  _
                    ByVal KosaihiInyoKbn As Boolean,  _
                    ByVal ZaiUriageKbn As Boolean,  _
                    ByVal ZaiNozeiJutoKinKbn As Boolean,  _
                    ByVal ShogakuShisanInyoKbn As Boolean,  _
                    ByVal IkkatsuShisanInyoKbn As Boolean,  _
                    ByVal LeaseShisanInyoKbn As Boolean,  _
                    ByVal TeigakuShisanInyoKbn As Boolean,  _
                    ByVal TeiritsuShisanInyoKbn As Boolean,  _
                    ByVal KurinobeKintoInyoKbn As Boolean,  _
                    ByVal KurinobeIchijiInyoKbn As Boolean,  _
                    ByVal B16InyoStyleKbn As String,  _
                    ByVal ShikenKenkyuhiKbn As String,  _
                    ByVal ShikenKenkyuhiChohyoKbn As String,  _
                    ByVal KyuyoShikyugakuKbn As String,  _
                    ByVal KyuyoShikyugakuChohyoKbn As String,  _
                    ByVal ShikenKenkyuhiKakuteiGaku As Decimal,  _
                    ByVal B06x08Kbn As String,  _
                    ByVal B06x08ChohyoKbn As String,  _
                    ByVal ShikenKenkyuhi As Decimal,  _
                    ByVal TokubetsuKenkyuhiIgai As Decimal,  _
                    ByVal TokuteiZeigakuKojoKiteiTekiyoKahi As Boolean,  _
                    ByVal KokunaiSetsubiToshiGaku As Decimal,  _
                    ByVal B16BikoKbn As Boolean,  _
                    ByVal ShogakuShisanTotal As Decimal,  _
                    ByVal KimatsuShihonGassan As Decimal,  _
                    ByVal RuisekiMushoZoshiGaku As Decimal,  _
                    ByVal RuisekiMushoGenshiGaku As Decimal,  _
                    ByVal KimatsuShihonTotal As Decimal,  _
                    ByVal ZenkiShisanOver As Decimal,  _
                    ByVal ZenkiShisanOverKbn As Boolean,  _
                    ByVal ZenkiShisanUnder As Decimal,  _
                    ByVal ZenkiShisanTsumitate As Decimal,  _
                    ByVal ZenKimatsuShihonGassan As Decimal,  _
                    ByVal ZenkiShisanTotal As Decimal,  _
                    ByVal ZaiInyoKbn As String,  _
                    ByVal ZaiNozeiJutoKinInitKbn As Boolean,  _
                    ByVal LeaseUmuKbn As String,  _
                    ByVal DateIkoUmuKbn As Boolean,  _
                    ByVal ReserveVarcharField1 As String,  _
                    ByVal ReserveDecimalField1 As Decimal,  _
                    ByVal ReserveBitField1 As Boolean,  _
                    ByVal ReserveDateField1 As Date,  _
                    ByVal ReserveVarcharField2 As String,  _
                    ByVal ReserveDecimalField2 As Decimal,  _
                    ByVal ReserveBitField2 As Boolean,  _
                    ByVal ReserveDateField2 As Date,  _
                    ByVal UpdateVersion As String,  _
                    ByVal ConvertFlg As Boolean,  _
                    ByVal ConvertFlg2 As Boolean,  _
                    ByVal JigyoZeiritsuHenkoFlg As Boolean,  _
                    ByVal JigyoZeiritsuHenkoFlg2 As Boolean,  _
                    ByVal JigyoZeiritsuHenkoFlg3 As Boolean,  _
                    ByVal HojinYoshikiSelectKbn As Boolean,  _
                    ByVal ChihoYoshikiSelectKbn As Boolean,  _
                    ByVal FukinitsuMessageFlg As Boolean,  _
                    ByVal GyoseikuErrorFlg As Boolean,  _
                    ByVal AutoCreateZeiritsuHenkoFlg As Boolean,  _
                    ByVal GaikeiKaiseiInfoFlg As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsBasicInfoRow
            Dim rowM_HtsBasicInfoRow As M_HtsBasicInfoRow = CType(Me.NewRow,M_HtsBasicInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, HojinKbn, ShinkokuKbn, HiChushoHojinKbn, SeisanHojinKbn, FutsuHojinIppanShadanKbn, KoekiHojinKoekiShadanKbn, KoekiHojinIppanShadanKbn, ChukanCalcDateFrom, ChukanCalcDateTo, Zenkikijungaku, JigyoNendoTsukiRoundUp, JigyoNendoTsukiRoundUpKbn, JigyoNendoTsukiRoundDown, JigyoNendoTsukiRoundDownKbn, Gyoshukbn, JigyoYoshikiKbn, DenkiKyokyuGyoKbn, TekiyoJigyoBunkatsuKijunKbn, BunkatsuKijunTani1, BunkatsuKijunTani2, GaikeiKazeiAutoKbn, GaikeiKazeiKbn, GaikeiKazeiSeisanIgaiKbn, ZenkiGaikeiKazeiKbn, ShihonJoyokinGaku, ShihonShihonJoyokinGassanGaku, KaisanShihonJoyokinGaku, KaisanShihonShihonJoyokinGassanGaku, ChukanKakuteiTotal, KenzanSagaku, KanpzeikinSagaku, NofuNendoEra, NofuNendo, NofuNendoKbn, Nokigen, NokigenKakutei, NokigenChukanYotei, NokigenShuseiKoseiKettei, NokigenOther, NokigenNyuryokushinai, NofuShinkokuKbn, NofuShinkokuName, TokiriekiInyoKbn, KashidaoreHikiateInyoKbn, HenpinInyoKbn, KashidaoreInyoKbn, KosaihiInyoKbn, ZaiUriageKbn, ZaiNozeiJutoKinKbn, ShogakuShisanInyoKbn, IkkatsuShisanInyoKbn, LeaseShisanInyoKbn, TeigakuShisanInyoKbn, TeiritsuShisanInyoKbn, KurinobeKintoInyoKbn, KurinobeIchijiInyoKbn, B16InyoStyleKbn, ShikenKenkyuhiKbn, ShikenKenkyuhiChohyoKbn, KyuyoShikyugakuKbn, KyuyoShikyugakuChohyoKbn, ShikenKenkyuhiKakuteiGaku, B06x08Kbn, B06x08ChohyoKbn, ShikenKenkyuhi, TokubetsuKenkyuhiIgai, TokuteiZeigakuKojoKiteiTekiyoKahi, KokunaiSetsubiToshiGaku, B16BikoKbn, ShogakuShisanTotal, KimatsuShihonGassan, RuisekiMushoZoshiGaku, RuisekiMushoGenshiGaku, KimatsuShihonTotal, ZenkiShisanOver, ZenkiShisanOverKbn, ZenkiShisanUnder, ZenkiShisanTsumitate, ZenKimatsuShihonGassan, ZenkiShisanTotal, ZaiInyoKbn, ZaiNozeiJutoKinInitKbn, LeaseUmuKbn, DateIkoUmuKbn, ReserveVarcharField1, ReserveDecimalField1, ReserveBitField1, ReserveDateField1, ReserveVarcharField2, ReserveDecimalField2, ReserveBitField2, ReserveDateField2, UpdateVersion, ConvertFlg, ConvertFlg2, JigyoZeiritsuHenkoFlg, JigyoZeiritsuHenkoFlg2, JigyoZeiritsuHenkoFlg3, HojinYoshikiSelectKbn, ChihoYoshikiSelectKbn, FukinitsuMessageFlg, GyoseikuErrorFlg, AutoCreateZeiritsuHenkoFlg, GaikeiKaiseiInfoFlg, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsBasicInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsBasicInfoRow)
            Return rowM_HtsBasicInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsBasicInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsBasicInfoDataTable = CType(MyBase.Clone,M_HtsBasicInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsBasicInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnHojinKbn = MyBase.Columns("HojinKbn")
            Me.columnShinkokuKbn = MyBase.Columns("ShinkokuKbn")
            Me.columnHiChushoHojinKbn = MyBase.Columns("HiChushoHojinKbn")
            Me.columnSeisanHojinKbn = MyBase.Columns("SeisanHojinKbn")
            Me.columnFutsuHojinIppanShadanKbn = MyBase.Columns("FutsuHojinIppanShadanKbn")
            Me.columnKoekiHojinKoekiShadanKbn = MyBase.Columns("KoekiHojinKoekiShadanKbn")
            Me.columnKoekiHojinIppanShadanKbn = MyBase.Columns("KoekiHojinIppanShadanKbn")
            Me.columnChukanCalcDateFrom = MyBase.Columns("ChukanCalcDateFrom")
            Me.columnChukanCalcDateTo = MyBase.Columns("ChukanCalcDateTo")
            Me.columnZenkikijungaku = MyBase.Columns("Zenkikijungaku")
            Me.columnJigyoNendoTsukiRoundUp = MyBase.Columns("JigyoNendoTsukiRoundUp")
            Me.columnJigyoNendoTsukiRoundUpKbn = MyBase.Columns("JigyoNendoTsukiRoundUpKbn")
            Me.columnJigyoNendoTsukiRoundDown = MyBase.Columns("JigyoNendoTsukiRoundDown")
            Me.columnJigyoNendoTsukiRoundDownKbn = MyBase.Columns("JigyoNendoTsukiRoundDownKbn")
            Me.columnGyoshukbn = MyBase.Columns("Gyoshukbn")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnDenkiKyokyuGyoKbn = MyBase.Columns("DenkiKyokyuGyoKbn")
            Me.columnTekiyoJigyoBunkatsuKijunKbn = MyBase.Columns("TekiyoJigyoBunkatsuKijunKbn")
            Me.columnBunkatsuKijunTani1 = MyBase.Columns("BunkatsuKijunTani1")
            Me.columnBunkatsuKijunTani2 = MyBase.Columns("BunkatsuKijunTani2")
            Me.columnGaikeiKazeiAutoKbn = MyBase.Columns("GaikeiKazeiAutoKbn")
            Me.columnGaikeiKazeiKbn = MyBase.Columns("GaikeiKazeiKbn")
            Me.columnGaikeiKazeiSeisanIgaiKbn = MyBase.Columns("GaikeiKazeiSeisanIgaiKbn")
            Me.columnZenkiGaikeiKazeiKbn = MyBase.Columns("ZenkiGaikeiKazeiKbn")
            Me.columnShihonJoyokinGaku = MyBase.Columns("ShihonJoyokinGaku")
            Me.columnShihonShihonJoyokinGassanGaku = MyBase.Columns("ShihonShihonJoyokinGassanGaku")
            Me.columnKaisanShihonJoyokinGaku = MyBase.Columns("KaisanShihonJoyokinGaku")
            Me.columnKaisanShihonShihonJoyokinGassanGaku = MyBase.Columns("KaisanShihonShihonJoyokinGassanGaku")
            Me.columnChukanKakuteiTotal = MyBase.Columns("ChukanKakuteiTotal")
            Me.columnKenzanSagaku = MyBase.Columns("KenzanSagaku")
            Me.columnKanpzeikinSagaku = MyBase.Columns("KanpzeikinSagaku")
            Me.columnNofuNendoEra = MyBase.Columns("NofuNendoEra")
            Me.columnNofuNendo = MyBase.Columns("NofuNendo")
            Me.columnNofuNendoKbn = MyBase.Columns("NofuNendoKbn")
            Me.columnNokigen = MyBase.Columns("Nokigen")
            Me.columnNokigenKakutei = MyBase.Columns("NokigenKakutei")
            Me.columnNokigenChukanYotei = MyBase.Columns("NokigenChukanYotei")
            Me.columnNokigenShuseiKoseiKettei = MyBase.Columns("NokigenShuseiKoseiKettei")
            Me.columnNokigenOther = MyBase.Columns("NokigenOther")
            Me.columnNokigenNyuryokushinai = MyBase.Columns("NokigenNyuryokushinai")
            Me.columnNofuShinkokuKbn = MyBase.Columns("NofuShinkokuKbn")
            Me.columnNofuShinkokuName = MyBase.Columns("NofuShinkokuName")
            Me.columnTokiriekiInyoKbn = MyBase.Columns("TokiriekiInyoKbn")
            Me.columnKashidaoreHikiateInyoKbn = MyBase.Columns("KashidaoreHikiateInyoKbn")
            Me.columnHenpinInyoKbn = MyBase.Columns("HenpinInyoKbn")
            Me.columnKashidaoreInyoKbn = MyBase.Columns("KashidaoreInyoKbn")
            Me.columnKosaihiInyoKbn = MyBase.Columns("KosaihiInyoKbn")
            Me.columnZaiUriageKbn = MyBase.Columns("ZaiUriageKbn")
            Me.columnZaiNozeiJutoKinKbn = MyBase.Columns("ZaiNozeiJutoKinKbn")
            Me.columnShogakuShisanInyoKbn = MyBase.Columns("ShogakuShisanInyoKbn")
            Me.columnIkkatsuShisanInyoKbn = MyBase.Columns("IkkatsuShisanInyoKbn")
            Me.columnLeaseShisanInyoKbn = MyBase.Columns("LeaseShisanInyoKbn")
            Me.columnTeigakuShisanInyoKbn = MyBase.Columns("TeigakuShisanInyoKbn")
            Me.columnTeiritsuShisanInyoKbn = MyBase.Columns("TeiritsuShisanInyoKbn")
            Me.columnKurinobeKintoInyoKbn = MyBase.Columns("KurinobeKintoInyoKbn")
            Me.columnKurinobeIchijiInyoKbn = MyBase.Columns("KurinobeIchijiInyoKbn")
            Me.columnB16InyoStyleKbn = MyBase.Columns("B16InyoStyleKbn")
            Me.columnShikenKenkyuhiKbn = MyBase.Columns("ShikenKenkyuhiKbn")
            Me.columnShikenKenkyuhiChohyoKbn = MyBase.Columns("ShikenKenkyuhiChohyoKbn")
            Me.columnKyuyoShikyugakuKbn = MyBase.Columns("KyuyoShikyugakuKbn")
            Me.columnKyuyoShikyugakuChohyoKbn = MyBase.Columns("KyuyoShikyugakuChohyoKbn")
            Me.columnShikenKenkyuhiKakuteiGaku = MyBase.Columns("ShikenKenkyuhiKakuteiGaku")
            Me.columnB06x08Kbn = MyBase.Columns("B06x08Kbn")
            Me.columnB06x08ChohyoKbn = MyBase.Columns("B06x08ChohyoKbn")
            Me.columnShikenKenkyuhi = MyBase.Columns("ShikenKenkyuhi")
            Me.columnTokubetsuKenkyuhiIgai = MyBase.Columns("TokubetsuKenkyuhiIgai")
            Me.columnTokuteiZeigakuKojoKiteiTekiyoKahi = MyBase.Columns("TokuteiZeigakuKojoKiteiTekiyoKahi")
            Me.columnKokunaiSetsubiToshiGaku = MyBase.Columns("KokunaiSetsubiToshiGaku")
            Me.columnB16BikoKbn = MyBase.Columns("B16BikoKbn")
            Me.columnShogakuShisanTotal = MyBase.Columns("ShogakuShisanTotal")
            Me.columnKimatsuShihonGassan = MyBase.Columns("KimatsuShihonGassan")
            Me.columnRuisekiMushoZoshiGaku = MyBase.Columns("RuisekiMushoZoshiGaku")
            Me.columnRuisekiMushoGenshiGaku = MyBase.Columns("RuisekiMushoGenshiGaku")
            Me.columnKimatsuShihonTotal = MyBase.Columns("KimatsuShihonTotal")
            Me.columnZenkiShisanOver = MyBase.Columns("ZenkiShisanOver")
            Me.columnZenkiShisanOverKbn = MyBase.Columns("ZenkiShisanOverKbn")
            Me.columnZenkiShisanUnder = MyBase.Columns("ZenkiShisanUnder")
            Me.columnZenkiShisanTsumitate = MyBase.Columns("ZenkiShisanTsumitate")
            Me.columnZenKimatsuShihonGassan = MyBase.Columns("ZenKimatsuShihonGassan")
            Me.columnZenkiShisanTotal = MyBase.Columns("ZenkiShisanTotal")
            Me.columnZaiInyoKbn = MyBase.Columns("ZaiInyoKbn")
            Me.columnZaiNozeiJutoKinInitKbn = MyBase.Columns("ZaiNozeiJutoKinInitKbn")
            Me.columnLeaseUmuKbn = MyBase.Columns("LeaseUmuKbn")
            Me.columnDateIkoUmuKbn = MyBase.Columns("DateIkoUmuKbn")
            Me.columnReserveVarcharField1 = MyBase.Columns("ReserveVarcharField1")
            Me.columnReserveDecimalField1 = MyBase.Columns("ReserveDecimalField1")
            Me.columnReserveBitField1 = MyBase.Columns("ReserveBitField1")
            Me.columnReserveDateField1 = MyBase.Columns("ReserveDateField1")
            Me.columnReserveVarcharField2 = MyBase.Columns("ReserveVarcharField2")
            Me.columnReserveDecimalField2 = MyBase.Columns("ReserveDecimalField2")
            Me.columnReserveBitField2 = MyBase.Columns("ReserveBitField2")
            Me.columnReserveDateField2 = MyBase.Columns("ReserveDateField2")
            Me.columnUpdateVersion = MyBase.Columns("UpdateVersion")
            Me.columnConvertFlg = MyBase.Columns("ConvertFlg")
            Me.columnConvertFlg2 = MyBase.Columns("ConvertFlg2")
            Me.columnJigyoZeiritsuHenkoFlg = MyBase.Columns("JigyoZeiritsuHenkoFlg")
            Me.columnJigyoZeiritsuHenkoFlg2 = MyBase.Columns("JigyoZeiritsuHenkoFlg2")
            Me.columnJigyoZeiritsuHenkoFlg3 = MyBase.Columns("JigyoZeiritsuHenkoFlg3")
            Me.columnHojinYoshikiSelectKbn = MyBase.Columns("HojinYoshikiSelectKbn")
            Me.columnChihoYoshikiSelectKbn = MyBase.Columns("ChihoYoshikiSelectKbn")
            Me.columnFukinitsuMessageFlg = MyBase.Columns("FukinitsuMessageFlg")
            Me.columnGyoseikuErrorFlg = MyBase.Columns("GyoseikuErrorFlg")
            Me.columnAutoCreateZeiritsuHenkoFlg = MyBase.Columns("AutoCreateZeiritsuHenkoFlg")
            Me.columnGaikeiKaiseiInfoFlg = MyBase.Columns("GaikeiKaiseiInfoFlg")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

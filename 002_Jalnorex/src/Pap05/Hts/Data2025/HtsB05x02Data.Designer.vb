Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB05x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB05x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Hojin1JigyoNendoFrom As Date,  _
                    ByVal Hojin1JigyoNendoTo As Date,  _
                    ByVal Hojin1KishuMinouZeiKampu As Decimal,  _
                    ByVal Hojin1KishuMinouZei As Decimal,  _
                    ByVal Hojin1JutoTorikuzushiNofuKampu As Decimal,  _
                    ByVal Hojin1JutoTorikuzushiNofu As Decimal,  _
                    ByVal Hojin1KaribaraiKeiriNofuKampu As Decimal,  _
                    ByVal Hojin1KaribaraiKeiriNofu As Decimal,  _
                    ByVal Hojin1SonkinKeiriNofuKampu As Decimal,  _
                    ByVal Hojin1SonkinKeiriNofu As Decimal,  _
                    ByVal Hojin1KimatsuMinouZeiKampu As Decimal,  _
                    ByVal Hojin1KimatsuMinouZei As Decimal,  _
                    ByVal Hojin2JigyoNendoFrom As Date,  _
                    ByVal Hojin2JigyoNendoTo As Date,  _
                    ByVal Hojin2KishuMinouZeiKampu As Decimal,  _
                    ByVal Hojin2KishuMinouZei As Decimal,  _
                    ByVal Hojin2JutoTorikuzushiNofuKampu As Decimal,  _
                    ByVal Hojin2JutoTorikuzushiNofu As Decimal,  _
                    ByVal Hojin2KaribaraiKeiriNofuKampu As Decimal,  _
                    ByVal Hojin2KaribaraiKeiriNofu As Decimal,  _
                    ByVal Hojin2SonkinKeiriNofuKampu As Decimal,  _
                    ByVal Hojin2SonkinKeiriNofu As Decimal,  _
                    ByVal Hojin2KimatsuMinouZeiKampu As Decimal,  _
                    ByVal Hojin2KimatsuMinouZei As Decimal,  _
                    ByVal HojinChukanToukiHasseiZei As Decimal,  _
                    ByVal HojinChukanToukiHasseiZeiKbn As Boolean,  _
                    ByVal HojinChukanToukiHasseiZeiHojin As Decimal,  _
                    ByVal HojinChukanToukiHasseiZeiChihoHojin As Decimal,  _
                    ByVal HojinChukanJutoTorikuzushiNofu As Decimal,  _
                    ByVal HojinChukanKaribaraiKeiriNofu As Decimal,  _
                    ByVal HojinChukanSonkinKeiriNofu As Decimal,  _
                    ByVal HojinChukanKimatsuMinouZei As Decimal,  _
                    ByVal HojinKakuteiToukiHasseiZeiKampu As Decimal,  _
                    ByVal HojinKakuteiToukiHasseiZeiKampuKbn As Boolean,  _
                    ByVal HojinKakuteiToukiHasseiZeiHojinKampu As Decimal,  _
                    ByVal HojinKakuteiToukiHasseiZeiChihoHojinKampu As Decimal,  _
                    ByVal HojinKakuteiToukiHasseiZei As Decimal,  _
                    ByVal HojinKakuteiToukiHasseiZeiKbn As Boolean,  _
                    ByVal HojinKakuteiToukiHasseiZeiHojin As Decimal,  _
                    ByVal HojinKakuteiToukiHasseiZeiChihoHojin As Decimal,  _
                    ByVal HojinKakuteiKimatsuMinouZeiKampu As Decimal,  _
                    ByVal HojinKakuteiKimatsuMinouZeiKampuKbn As Boolean,  _
                    ByVal HojinKakuteiKimatsuMinouZei As Decimal,  _
                    ByVal HojinKakuteiKimatsuMinouZeiKbn As Boolean,  _
                    ByVal HojinTotalKishuMinouZei As Decimal,  _
                    ByVal HojinTotalToukiHasseiZei As Decimal,  _
                    ByVal HojinTotalJutoTorikuzushiNofu As Decimal,  _
                    ByVal HojinTotalKaribaraiKeiriNofu As Decimal,  _
                    ByVal HojinTotalSonkinKeiriNofu As Decimal,  _
                    ByVal HojinTotalKimatsuMinouZei As Decimal,  _
                    ByVal Dofuken1JigyoNendoFrom As Date,  _
                    ByVal Dofuken1JigyoNendoTo As Date,  _
                    ByVal Dofuken1KishuMinouZeiKampu As Decimal,  _
                    ByVal Dofuken1KishuMinouZei As Decimal,  _
                    ByVal Dofuken1JutoTorikuzushiNofuKampu As Decimal,  _
                    ByVal Dofuken1JutoTorikuzushiNofu As Decimal,  _
                    ByVal Dofuken1KaribaraiKeiriNofuKampu As Decimal,  _
                    ByVal Dofuken1KaribaraiKeiriNofu As Decimal,  _
                    ByVal Dofuken1SonkinKeiriNofuKampu As Decimal,  _
                    ByVal Dofuken1SonkinKeiriNofu As Decimal,  _
                    ByVal Dofuken1KimatsuMinouZeiKampu As Decimal,  _
                    ByVal Dofuken1KimatsuMinouZei As Decimal,  _
                    ByVal Dofuken2JigyoNendoFrom As Date,  _
                    ByVal Dofuken2JigyoNendoTo As Date,  _
                    ByVal Dofuken2KishuMinouZeiKampu As Decimal,  _
                    ByVal Dofuken2KishuMinouZei As Decimal,  _
                    ByVal Dofuken2JutoTorikuzushiNofuKampu As Decimal,  _
                    ByVal Dofuken2JutoTorikuzushiNofu As Decimal,  _
                    ByVal Dofuken2KaribaraiKeiriNofuKampu As Decimal,  _
                    ByVal Dofuken2KaribaraiKeiriNofu As Decimal,  _
                    ByVal Dofuken2SonkinKeiriNofuKampu As Decimal,  _
                    ByVal Dofuken2SonkinKeiriNofu As Decimal,  _
                    ByVal Dofuken2KimatsuMinouZeiKampu As Decimal,  _
                    ByVal Dofuken2KimatsuMinouZei As Decimal,  _
                    ByVal DofukenChukanToukiHasseiZei As Decimal,  _
                    ByVal DofukenChukanJutoTorikuzushiNofu As Decimal,  _
                    ByVal DofukenChukanKaribaraiKeiriNofu As Decimal,  _
                    ByVal DofukenChukanSonkinKeiriNofu As Decimal,  _
                    ByVal DofukenChukanKimatsuMinouZei As Decimal,  _
                    ByVal DofukenKakuteiToukiHasseiKampuZei As Decimal,  _
                    ByVal DofukenKakuteiToukiHasseiNoufuZei As Decimal,  _
                    ByVal DofukenKakuteiKimatsuMinouKampuZei As Decimal,  _
                    ByVal DofukenKakuteiKimatsuMinouNoufuZei As Decimal,  _
                    ByVal DofukenTotalKishuMinouZei As Decimal,  _
                    ByVal DofukenTotalToukiHasseiZei As Decimal,  _
                    ByVal DofukenTotalJutoTorikuzushiNofu As Decimal,  _
                    ByVal DofukenTotalKaribaraiKeiriNofu As Decimal,  _
                    ByVal DofukenTotalSonkinKeiriNofu As Decimal,  _
                    ByVal DofukenTotalKimatsuMinouZei As Decimal,  _
                    ByVal Shichoson1JigyoNendoFrom As Date,  _
                    ByVal Shichoson1JigyoNendoTo As Date,  _
                    ByVal Shichoson1KishuMinouZeiKampu As Decimal,  _
                    ByVal Shichoson1KishuMinouZei As Decimal,  _
                    ByVal Shichoson1JutoTorikuzushiNofuKampu As Decimal,  _
                    ByVal Shichoson1JutoTorikuzushiNofu As Decimal,  _
                    ByVal Shichoson1KaribaraiKeiriNofuKampu As Decimal,  _
                    ByVal Shichoson1KaribaraiKeiriNofu As Decimal,  _
                    ByVal Shichoson1SonkinKeiriNofuKampu As Decimal,  _
                    ByVal Shichoson1SonkinKeiriNofu As Decimal,  _
                    ByVal Shichoson1KimatsuMinouZeiKampu As Decimal,  _
                    ByVal Shichoson1KimatsuMinouZei As Decimal,  _
                    ByVal Shichoson2JigyoNendoFrom As Date,  _
                    ByVal Shichoson2JigyoNendoTo As Date,  _
                    ByVal Shichoson2KishuMinouZeiKampu As Decimal,  _
                    ByVal Shichoson2KishuMinouZei As Decimal,  _
                    ByVal Shichoson2JutoTorikuzushiNofuKampu As Decimal,  _
                    ByVal Shichoson2JutoTorikuzushiNofu As Decimal,  _
                    ByVal Shichoson2KaribaraiKeiriNofuKampu As Decimal,  _
                    ByVal Shichoson2KaribaraiKeiriNofu As Decimal,  _
                    ByVal Shichoson2SonkinKeiriNofuKampu As Decimal,  _
                    ByVal Shichoson2SonkinKeiriNofu As Decimal,  _
                    ByVal Shichoson2KimatsuMinouZeiKampu As Decimal,  _
                    ByVal Shichoson2KimatsuMinouZei As Decimal,  _
                    ByVal ShichosonChukanToukiHasseiZei As Decimal,  _
                    ByVal ShichosonChukanJutoTorikuzushiNofu As Decimal,  _
                    ByVal ShichosonChukanKaribaraiKeiriNofu As Decimal,  _
                    ByVal ShichosonChukanSonkinKeiriNofu As Decimal,  _
                    ByVal ShichosonChukanKimatsuMinouZei As Decimal,  _
                    ByVal ShichosonKakuteiToukiHasseiKampuZei As Decimal,  _
                    ByVal ShichosonKakuteiToukiHasseiNoufuZei As Decimal,  _
                    ByVal ShichosonKakuteiKimatsuMinouKampuZei As Decimal,  _
                    ByVal ShichosonKakuteiKimatsuMinouNoufuZei As Decimal,  _
                    ByVal ShichosonTotalKishuMinouZei As Decimal,  _
                    ByVal ShichosonTotalToukiHasseiZei As Decimal,  _
                    ByVal ShichosonTotalJutoTorikuzushiNofu As Decimal,  _
                    ByVal ShichosonTotalKaribaraiKeiriNofu As Decimal,  _
                    ByVal ShichosonTotalSonkinKeiriNofu As Decimal,  _
                    ByVal ShichosonTotalKimatsuMinouZei As Decimal,  _
                    ByVal Jigyo1JigyoNendoFrom As Date,  _
                    ByVal Jigyo1JigyoNendoTo As Date,  _
                    ByVal Jigyo1KishuMinouZei As Decimal,  _
                    ByVal Jigyo1ToukiHasseiZei As Decimal,  _
                    ByVal Jigyo1JutoTorikuzushiNofu As Decimal,  _
                    ByVal Jigyo1KaribaraiKeiriNofu As Decimal,  _
                    ByVal Jigyo1SonkinKeiriNofu As Decimal,  _
                    ByVal Jigyo1KimatsuMinouZei As Decimal,  _
                    ByVal Jigyo2JigyoNendoFrom As Date,  _
                    ByVal Jigyo2JigyoNendoTo As Date,  _
                    ByVal Jigyo2KishuMinouZei As Decimal,  _
                    ByVal Jigyo2ToukiHasseiZei As Decimal,  _
                    ByVal Jigyo2JutoTorikuzushiNofu As Decimal,  _
                    ByVal Jigyo2KaribaraiKeiriNofu As Decimal,  _
                    ByVal Jigyo2SonkinKeiriNofu As Decimal,  _
                    ByVal Jigyo2KimatsuMinouZei As Decimal,  _
                    ByVal JigyoChukanToukiHasseiZei As Decimal,  _
                    ByVal JigyoChukanJutoTorikuzushiNofu As Decimal,  _
                    ByVal JigyoChukanKaribaraiKeiriNofu As Decimal,  _
                    ByVal JigyoChukanSonkinKeiriNofu As Decimal,  _
                    ByVal JigyoChukanKimatsuMinouZei As Decimal,  _
                    ByVal JigyoTotalKishuMinouZei As Decimal,  _
                    ByVal JigyoTotalToukiHasseiZei As Decimal,  _
                    ByVal JigyoTotalJutoTorikuzushiNofu As Decimal,  _
                    ByVal JigyoTotalKaribaraiKeiriNofu As Decimal,  _
                    ByVal JigyoTotalSonkinKeiriNofu As Decimal,  _
                    ByVal JigyoTotalKimatsuMinouZei As Decimal,  _
                    ByVal OtherSannyuRishiKishuGaku As Decimal,  _
                    ByVal OtherSannyuRishiToukiGaku As Decimal,  _
                    ByVal OtherSannyuRishiJutoGaku As Decimal,  _
                    ByVal OtherSannyuRishiKaribaraiGaku As Decimal,  _
                    ByVal OtherSannyuRishiSonkinGaku As Decimal,  _
                    ByVal OtherSannyuRishiKimatsuGaku As Decimal,  _
                    ByVal OtherSannyuEntaiKishuGaku As Decimal,  _
                    ByVal OtherSannyuEntaiToukiGaku As Decimal,  _
                    ByVal OtherSannyuEntaiJutoGaku As Decimal,  _
                    ByVal OtherSannyuEntaiKaribaraiGaku As Decimal,  _
                    ByVal OtherSannyuEntaiSonkinGaku As Decimal,  _
                    ByVal OtherSannyuEntaiKimatsuGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku1Name As String,  _
                    ByVal OtherSannyuZeimoku1KishuGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku1ToukiGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku1JutoGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku1KaribaraiGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku1SonkinGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku1KimatsuGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku2Name As String,  _
                    ByVal OtherSannyuZeimoku2KishuGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku2ToukiGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku2JutoGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku2KaribaraiGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku2SonkinGaku As Decimal,  _
                    ByVal OtherSannyuZeimoku2KimatsuGaku As Decimal,  _
                    ByVal OtherFusannyuKasanKishuGaku As Decimal,  _
                    ByVal OtherFusannyuKasanToukiGaku As Decimal,  _
                    ByVal OtherFusannyuKasanJutoGaku As Decimal,  _
                    ByVal OtherFusannyuKasanKaribaraiGaku As Decimal,  _
                    ByVal OtherFusannyuKasanSonkinGaku As Decimal,  _
                    ByVal OtherFusannyuKasanKimatsuGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiZeiKishuGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiZeiToukiGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiZeiJutoGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiZeiKaribaraiGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiZeiSonkinGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiZeiKimatsuGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiKinKishuGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiKinToukiGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiKinJutoGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiKinKaribaraiGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiKinSonkinGaku As Decimal,  _
                    ByVal OtherFusannyuEntaiKinKimatsuGaku As Decimal,  _
                    ByVal OtherFusannyuKataiZeiKishuGaku As Decimal,  _
                    ByVal OtherFusannyuKataiZeiToukiGaku As Decimal,  _
                    ByVal OtherFusannyuKataiZeiJutoGaku As Decimal,  _
                    ByVal OtherFusannyuKataiZeiKaribaraiGaku As Decimal,  _
                    ByVal OtherFusannyuKataiZeiSonkinGaku As Decimal,  _
                    ByVal OtherFusannyuKataiZeiKimatsuGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku1Name As String,  _
                    ByVal OtherFusannyuZeimoku1ZeiKishuGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku1ZeiToukiGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku1ZeiJutoGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku1ZeiKaribaraiGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku1ZeiSonkinGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku1ZeiKimatsuGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku2Name As String,  _
                    ByVal OtherFusannyuZeimoku2ZeiKishuGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku2ZeiToukiGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku2ZeiJutoGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku2ZeiKaribaraiGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku2ZeiSonkinGaku As Decimal,  _
                    ByVal OtherFusannyuZeimoku2ZeiKimatsuGaku As Decimal,  _
                    ByVal KishuNozeiJutoKin As Decimal,  _
                    ByVal KuriireNozeiJutoKin As Decimal,  _
                    ByVal KuriireKamokuName As String,  _
                    ByVal KuriireKamokuKin As Decimal,  _
                    ByVal KuriireTotal As Decimal,  _
                    ByVal TorikuzushiHojinZei As Decimal,  _
                    ByVal TorikuzushiHojinZeiKbn As Boolean,  _
                    ByVal TorikuzushiJigyoZei As Decimal,  _
                    ByVal TorikuzushiJigyoZeiKbn As Boolean,  _
                    ByVal TorikuzushiOtherSonkinSannyu As Decimal,  _
                    ByVal TorikuzushiOtherSonkinSannyuKbn As Boolean,  _
                    ByVal TorikuzushiOtherSonkinFusannyu As Decimal,  _
                    ByVal TorikuzushiOtherSonkinFusannyuKbn As Boolean,  _
                    ByVal TorikuzushiOtherKamoku As String,  _
                    ByVal TorikuzushiOtherKin As Decimal,  _
                    ByVal TorikuzushiOtherKaribarai As Decimal,  _
                    ByVal TorikuzushiTotal As Decimal,  _
                    ByVal KimatsuNozeiJutoKin As Decimal,  _
                    ByVal JigyoZei As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB05x02Row
            Dim rowM_HtsB05x02Row As M_HtsB05x02Row = CType(Me.NewRow,M_HtsB05x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Hojin1JigyoNendoFrom, Hojin1JigyoNendoTo, Hojin1KishuMinouZeiKampu, Hojin1KishuMinouZei, Hojin1JutoTorikuzushiNofuKampu, Hojin1JutoTorikuzushiNofu, Hojin1KaribaraiKeiriNofuKampu, Hojin1KaribaraiKeiriNofu, Hojin1SonkinKeiriNofuKampu, Hojin1SonkinKeiriNofu, Hojin1KimatsuMinouZeiKampu, Hojin1KimatsuMinouZei, Hojin2JigyoNendoFrom, Hojin2JigyoNendoTo, Hojin2KishuMinouZeiKampu, Hojin2KishuMinouZei, Hojin2JutoTorikuzushiNofuKampu, Hojin2JutoTorikuzushiNofu, Hojin2KaribaraiKeiriNofuKampu, Hojin2KaribaraiKeiriNofu, Hojin2SonkinKeiriNofuKampu, Hojin2SonkinKeiriNofu, Hojin2KimatsuMinouZeiKampu, Hojin2KimatsuMinouZei, HojinChukanToukiHasseiZei, HojinChukanToukiHasseiZeiKbn, HojinChukanToukiHasseiZeiHojin, HojinChukanToukiHasseiZeiChihoHojin, HojinChukanJutoTorikuzushiNofu, HojinChukanKaribaraiKeiriNofu, HojinChukanSonkinKeiriNofu, HojinChukanKimatsuMinouZei, HojinKakuteiToukiHasseiZeiKampu, HojinKakuteiToukiHasseiZeiKampuKbn, HojinKakuteiToukiHasseiZeiHojinKampu, HojinKakuteiToukiHasseiZeiChihoHojinKampu, HojinKakuteiToukiHasseiZei, HojinKakuteiToukiHasseiZeiKbn, HojinKakuteiToukiHasseiZeiHojin, HojinKakuteiToukiHasseiZeiChihoHojin, HojinKakuteiKimatsuMinouZeiKampu, HojinKakuteiKimatsuMinouZeiKampuKbn, HojinKakuteiKimatsuMinouZei, HojinKakuteiKimatsuMinouZeiKbn, HojinTotalKishuMinouZei, HojinTotalToukiHasseiZei, HojinTotalJutoTorikuzushiNofu, HojinTotalKaribaraiKeiriNofu, HojinTotalSonkinKeiriNofu, HojinTotalKimatsuMinouZei, Dofuken1JigyoNendoFrom, Dofuken1JigyoNendoTo, Dofuken1KishuMinouZeiKampu, Dofuken1KishuMinouZei, Dofuken1JutoTorikuzushiNofuKampu, Dofuken1JutoTorikuzushiNofu, Dofuken1KaribaraiKeiriNofuKampu, Dofuken1KaribaraiKeiriNofu, Dofuken1SonkinKeiriNofuKampu, Dofuken1SonkinKeiriNofu, Dofuken1KimatsuMinouZeiKampu, Dofuken1KimatsuMinouZei, Dofuken2JigyoNendoFrom, Dofuken2JigyoNendoTo, Dofuken2KishuMinouZeiKampu, Dofuken2KishuMinouZei, Dofuken2JutoTorikuzushiNofuKampu, Dofuken2JutoTorikuzushiNofu, Dofuken2KaribaraiKeiriNofuKampu, Dofuken2KaribaraiKeiriNofu, Dofuken2SonkinKeiriNofuKampu, Dofuken2SonkinKeiriNofu, Dofuken2KimatsuMinouZeiKampu, Dofuken2KimatsuMinouZei, DofukenChukanToukiHasseiZei, DofukenChukanJutoTorikuzushiNofu, DofukenChukanKaribaraiKeiriNofu, DofukenChukanSonkinKeiriNofu, DofukenChukanKimatsuMinouZei, DofukenKakuteiToukiHasseiKampuZei, DofukenKakuteiToukiHasseiNoufuZei, DofukenKakuteiKimatsuMinouKampuZei, DofukenKakuteiKimatsuMinouNoufuZei, DofukenTotalKishuMinouZei, DofukenTotalToukiHasseiZei, DofukenTotalJutoTorikuzushiNofu, DofukenTotalKaribaraiKeiriNofu, DofukenTotalSonkinKeiriNofu, DofukenTotalKimatsuMinouZei, Shichoson1JigyoNendoFrom, Shichoson1JigyoNendoTo, Shichoson1KishuMinouZeiKampu, Shichoson1KishuMinouZei, Shichoson1JutoTorikuzushiNofuKampu, Shichoson1JutoTorikuzushiNofu, Shichoson1KaribaraiKeiriNofuKampu, Shichoson1KaribaraiKeiriNofu, Shichoson1SonkinKeiriNofuKampu, Shichoson1SonkinKeiriNofu, Shichoson1KimatsuMinouZeiKampu, Shichoson1KimatsuMinouZei, Shichoson2JigyoNendoFrom, Shichoson2JigyoNendoTo, Shichoson2KishuMinouZeiKampu, Shichoson2KishuMinouZei, Shichoson2JutoTorikuzushiNofuKampu, Shichoson2JutoTorikuzushiNofu, Shichoson2KaribaraiKeiriNofuKampu, Shichoson2KaribaraiKeiriNofu, Shichoson2SonkinKeiriNofuKampu, Shichoson2SonkinKeiriNofu, Shichoson2KimatsuMinouZeiKampu, Shichoson2KimatsuMinouZei, ShichosonChukanToukiHasseiZei, ShichosonChukanJutoTorikuzushiNofu, ShichosonChukanKaribaraiKeiriNofu, ShichosonChukanSonkinKeiriNofu, ShichosonChukanKimatsuMinouZei, ShichosonKakuteiToukiHasseiKampuZei, ShichosonKakuteiToukiHasseiNoufuZei, ShichosonKakuteiKimatsuMinouKampuZei, ShichosonKakuteiKimatsuMinouNoufuZei, ShichosonTotalKishuMinouZei, ShichosonTotalToukiHasseiZei, ShichosonTotalJutoTorikuzushiNofu, ShichosonTotalKaribaraiKeiriNofu, ShichosonTotalSonkinKeiriNofu, ShichosonTotalKimatsuMinouZei, Jigyo1JigyoNendoFrom, Jigyo1JigyoNendoTo, Jigyo1KishuMinouZei, Jigyo1ToukiHasseiZei, Jigyo1JutoTorikuzushiNofu, Jigyo1KaribaraiKeiriNofu, Jigyo1SonkinKeiriNofu, Jigyo1KimatsuMinouZei, Jigyo2JigyoNendoFrom, Jigyo2JigyoNendoTo, Jigyo2KishuMinouZei, Jigyo2ToukiHasseiZei, Jigyo2JutoTorikuzushiNofu, Jigyo2KaribaraiKeiriNofu, Jigyo2SonkinKeiriNofu, Jigyo2KimatsuMinouZei, JigyoChukanToukiHasseiZei, JigyoChukanJutoTorikuzushiNofu, JigyoChukanKaribaraiKeiriNofu, JigyoChukanSonkinKeiriNofu, JigyoChukanKimatsuMinouZei, JigyoTotalKishuMinouZei, JigyoTotalToukiHasseiZei, JigyoTotalJutoTorikuzushiNofu, JigyoTotalKaribaraiKeiriNofu, JigyoTotalSonkinKeiriNofu, JigyoTotalKimatsuMinouZei, OtherSannyuRishiKishuGaku, OtherSannyuRishiToukiGaku, OtherSannyuRishiJutoGaku, OtherSannyuRishiKaribaraiGaku, OtherSannyuRishiSonkinGaku, OtherSannyuRishiKimatsuGaku, OtherSannyuEntaiKishuGaku, OtherSannyuEntaiToukiGaku, OtherSannyuEntaiJutoGaku, OtherSannyuEntaiKaribaraiGaku, OtherSannyuEntaiSonkinGaku, OtherSannyuEntaiKimatsuGaku, OtherSannyuZeimoku1Name, OtherSannyuZeimoku1KishuGaku, OtherSannyuZeimoku1ToukiGaku, OtherSannyuZeimoku1JutoGaku, OtherSannyuZeimoku1KaribaraiGaku, OtherSannyuZeimoku1SonkinGaku, OtherSannyuZeimoku1KimatsuGaku, OtherSannyuZeimoku2Name, OtherSannyuZeimoku2KishuGaku, OtherSannyuZeimoku2ToukiGaku, OtherSannyuZeimoku2JutoGaku, OtherSannyuZeimoku2KaribaraiGaku, OtherSannyuZeimoku2SonkinGaku, OtherSannyuZeimoku2KimatsuGaku, OtherFusannyuKasanKishuGaku, OtherFusannyuKasanToukiGaku, OtherFusannyuKasanJutoGaku, OtherFusannyuKasanKaribaraiGaku, OtherFusannyuKasanSonkinGaku, OtherFusannyuKasanKimatsuGaku, OtherFusannyuEntaiZeiKishuGaku, OtherFusannyuEntaiZeiToukiGaku, OtherFusannyuEntaiZeiJutoGaku, OtherFusannyuEntaiZeiKaribaraiGaku, OtherFusannyuEntaiZeiSonkinGaku, OtherFusannyuEntaiZeiKimatsuGaku, OtherFusannyuEntaiKinKishuGaku, OtherFusannyuEntaiKinToukiGaku, OtherFusannyuEntaiKinJutoGaku, OtherFusannyuEntaiKinKaribaraiGaku, OtherFusannyuEntaiKinSonkinGaku, OtherFusannyuEntaiKinKimatsuGaku, OtherFusannyuKataiZeiKishuGaku, OtherFusannyuKataiZeiToukiGaku, OtherFusannyuKataiZeiJutoGaku, OtherFusannyuKataiZeiKaribaraiGaku, OtherFusannyuKataiZeiSonkinGaku, OtherFusannyuKataiZeiKimatsuGaku, OtherFusannyuZeimoku1Name, OtherFusannyuZeimoku1ZeiKishuGaku, OtherFusannyuZeimoku1ZeiToukiGaku, OtherFusannyuZeimoku1ZeiJutoGaku, OtherFusannyuZeimoku1ZeiKaribaraiGaku, OtherFusannyuZeimoku1ZeiSonkinGaku, OtherFusannyuZeimoku1ZeiKimatsuGaku, OtherFusannyuZeimoku2Name, OtherFusannyuZeimoku2ZeiKishuGaku, OtherFusannyuZeimoku2ZeiToukiGaku, OtherFusannyuZeimoku2ZeiJutoGaku, OtherFusannyuZeimoku2ZeiKaribaraiGaku, OtherFusannyuZeimoku2ZeiSonkinGaku, OtherFusannyuZeimoku2ZeiKimatsuGaku, KishuNozeiJutoKin, KuriireNozeiJutoKin, KuriireKamokuName, KuriireKamokuKin, KuriireTotal, TorikuzushiHojinZei, TorikuzushiHojinZeiKbn, TorikuzushiJigyoZei, TorikuzushiJigyoZeiKbn, TorikuzushiOtherSonkinSannyu, TorikuzushiOtherSonkinSannyuKbn, TorikuzushiOtherSonkinFusannyu, TorikuzushiOtherSonkinFusannyuKbn, TorikuzushiOtherKamoku, TorikuzushiOtherKin, TorikuzushiOtherKaribarai, TorikuzushiTotal, KimatsuNozeiJutoKin, JigyoZei, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB05x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB05x02Row)
            Return rowM_HtsB05x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB05x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB05x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB05x02DataTable = CType(MyBase.Clone,M_HtsB05x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB05x02DataTable()
        End Function
        
    End Class
    
End Class
End Namespace

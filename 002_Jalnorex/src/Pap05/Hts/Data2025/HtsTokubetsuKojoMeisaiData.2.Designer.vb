Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsTokubetsuKojoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsTokubetsuKojoMeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTokiKojoKanogaku As Global.System.Data.DataColumn
        
        Private columnTokiHojinzeigaku As Global.System.Data.DataColumn
        
        Private columnShikenKenkyuKobetsuHojinzeiSpecialKojogaku As Global.System.Data.DataColumn
        
        Private columnTokiHojinzeigakuKbn As Global.System.Data.DataColumn
        
        Private columnTokiZeigakuKijyunGaku As Global.System.Data.DataColumn
        
        Private columnTokubetsuKojogaku As Global.System.Data.DataColumn
        
        Private columnHojinzeigakuChokagaku As Global.System.Data.DataColumn
        
        Private columnShikenkenkyuhiKanogakuToki As Global.System.Data.DataColumn
        
        Private columnShikenkenkyuhiChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnShikenkenkyuhiSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChushoShikenkenkyuhiKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnChushoShikenkenkyuhiChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnChushoShikenkenkyuhiSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnSpecialShikenkenkyuhiKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnSpecialShikenkenkyuhiChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnSpecialShikenkenkyuhiSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChushoKikaishutokuKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoKikaishutokuChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoKikaishutokuSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoKikaishutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnChushoKikaishutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnChushoKikaishutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnKokkasenryakuKikaishutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnKokkasenryakuKikaishutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnKokkasenryakuKikaishutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKeizaiKikaishutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKeizaiKikaishutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKeizaiKikaishutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuKoyozokaKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuKoyozokaChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuKoyozokaSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki As Global.System.Data.DataColumn
        
        Private columnChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki As Global.System.Data.DataColumn
        
        Private columnNinteiKokyoKifuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnNinteiKokyoKifuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnNinteiKokyoKifuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoKojoKanogakuTokiKbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnKyuyoChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnKyuyoSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnKyuyoChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnKyuyoSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnNinteiKodoJohoSetsubiKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnNinteiKodoJohoSetsubiChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnNinteiKodoJohoSetsubiSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiKojoKanogakuJyohoToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiChokaKoseigakuJyohoToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiSpecialKojogakuJyohoToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiKojoKanogakuKurinobeToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiChokaKoseigakuKurinobeToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiSpecialKojogakuKurinobeToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiKojoKanogakuKoritsukaToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiChokaKoseigakuKoritsukaToki As Global.System.Data.DataColumn
        
        Private columnJigyoTekioSetsubiSpecialKojogakuKoritsukaToki As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigakuToki As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnTokiKojoKanogaku = MyBase.Columns("TokiKojoKanogaku")
            Me.columnTokiHojinzeigaku = MyBase.Columns("TokiHojinzeigaku")
            Me.columnShikenKenkyuKobetsuHojinzeiSpecialKojogaku = MyBase.Columns("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku")
            Me.columnTokiHojinzeigakuKbn = MyBase.Columns("TokiHojinzeigakuKbn")
            Me.columnTokiZeigakuKijyunGaku = MyBase.Columns("TokiZeigakuKijyunGaku")
            Me.columnTokubetsuKojogaku = MyBase.Columns("TokubetsuKojogaku")
            Me.columnHojinzeigakuChokagaku = MyBase.Columns("HojinzeigakuChokagaku")
            Me.columnShikenkenkyuhiKanogakuToki = MyBase.Columns("ShikenkenkyuhiKanogakuToki")
            Me.columnShikenkenkyuhiChokaKoseigakuToki = MyBase.Columns("ShikenkenkyuhiChokaKoseigakuToki")
            Me.columnShikenkenkyuhiSpecialKojogakuToki = MyBase.Columns("ShikenkenkyuhiSpecialKojogakuToki")
            Me.columnChushoShikenkenkyuhiKojoKanogakuToki = MyBase.Columns("ChushoShikenkenkyuhiKojoKanogakuToki")
            Me.columnChushoShikenkenkyuhiChokaKoseigakuToki = MyBase.Columns("ChushoShikenkenkyuhiChokaKoseigakuToki")
            Me.columnChushoShikenkenkyuhiSpecialKojogakuToki = MyBase.Columns("ChushoShikenkenkyuhiSpecialKojogakuToki")
            Me.columnSpecialShikenkenkyuhiKojoKanogakuToki = MyBase.Columns("SpecialShikenkenkyuhiKojoKanogakuToki")
            Me.columnSpecialShikenkenkyuhiChokaKoseigakuToki = MyBase.Columns("SpecialShikenkenkyuhiChokaKoseigakuToki")
            Me.columnSpecialShikenkenkyuhiSpecialKojogakuToki = MyBase.Columns("SpecialShikenkenkyuhiSpecialKojogakuToki")
            Me.columnChushoKikaishutokuKojoKanogakuZenkiKei = MyBase.Columns("ChushoKikaishutokuKojoKanogakuZenkiKei")
            Me.columnChushoKikaishutokuChokaKoseigakuZenkiKei = MyBase.Columns("ChushoKikaishutokuChokaKoseigakuZenkiKei")
            Me.columnChushoKikaishutokuSpecialKojogakuZenkiKei = MyBase.Columns("ChushoKikaishutokuSpecialKojogakuZenkiKei")
            Me.columnChushoKikaishutokuKojoKanogakuToki = MyBase.Columns("ChushoKikaishutokuKojoKanogakuToki")
            Me.columnChushoKikaishutokuChokaKoseigakuToki = MyBase.Columns("ChushoKikaishutokuChokaKoseigakuToki")
            Me.columnChushoKikaishutokuSpecialKojogakuToki = MyBase.Columns("ChushoKikaishutokuSpecialKojogakuToki")
            Me.columnOkinawaKikaishutokuKojoKanogakuZenkiKei = MyBase.Columns("OkinawaKikaishutokuKojoKanogakuZenkiKei")
            Me.columnOkinawaKikaishutokuChokaKoseigakuZenkiKei = MyBase.Columns("OkinawaKikaishutokuChokaKoseigakuZenkiKei")
            Me.columnOkinawaKikaishutokuSpecialKojogakuZenkiKei = MyBase.Columns("OkinawaKikaishutokuSpecialKojogakuZenkiKei")
            Me.columnOkinawaKikaishutokuKojoKanogakuToki = MyBase.Columns("OkinawaKikaishutokuKojoKanogakuToki")
            Me.columnOkinawaKikaishutokuChokaKoseigakuToki = MyBase.Columns("OkinawaKikaishutokuChokaKoseigakuToki")
            Me.columnOkinawaKikaishutokuSpecialKojogakuToki = MyBase.Columns("OkinawaKikaishutokuSpecialKojogakuToki")
            Me.columnKokkasenryakuKikaishutokuKojoKanogakuToki = MyBase.Columns("KokkasenryakuKikaishutokuKojoKanogakuToki")
            Me.columnKokkasenryakuKikaishutokuChokaKoseigakuToki = MyBase.Columns("KokkasenryakuKikaishutokuChokaKoseigakuToki")
            Me.columnKokkasenryakuKikaishutokuSpecialKojogakuToki = MyBase.Columns("KokkasenryakuKikaishutokuSpecialKojogakuToki")
            Me.columnKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki = MyBase.Columns("KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki")
            Me.columnKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki = MyBase.Columns("KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki")
            Me.columnKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki = MyBase.Columns("KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki")
            Me.columnChiikiKeizaiKikaishutokuKojoKanogakuToki = MyBase.Columns("ChiikiKeizaiKikaishutokuKojoKanogakuToki")
            Me.columnChiikiKeizaiKikaishutokuChokaKoseigakuToki = MyBase.Columns("ChiikiKeizaiKikaishutokuChokaKoseigakuToki")
            Me.columnChiikiKeizaiKikaishutokuSpecialKojogakuToki = MyBase.Columns("ChiikiKeizaiKikaishutokuSpecialKojogakuToki")
            Me.columnChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki = MyBase.Columns("ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki")
            Me.columnChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki = MyBase.Columns("ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki")
            Me.columnChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki = MyBase.Columns("ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki")
            Me.columnChiikiKatsuryokuKoyozokaKojoKanogakuToki = MyBase.Columns("ChiikiKatsuryokuKoyozokaKojoKanogakuToki")
            Me.columnChiikiKatsuryokuKoyozokaChokaKoseigakuToki = MyBase.Columns("ChiikiKatsuryokuKoyozokaChokaKoseigakuToki")
            Me.columnChiikiKatsuryokuKoyozokaSpecialKojogakuToki = MyBase.Columns("ChiikiKatsuryokuKoyozokaSpecialKojogakuToki")
            Me.columnChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki = MyBase.Columns("ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki")
            Me.columnChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki = MyBase.Columns("ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki")
            Me.columnChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki = MyBase.Columns("ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki")
            Me.columnNinteiKokyoKifuKojoKanogakuToki = MyBase.Columns("NinteiKokyoKifuKojoKanogakuToki")
            Me.columnNinteiKokyoKifuChokaKoseigakuToki = MyBase.Columns("NinteiKokyoKifuChokaKoseigakuToki")
            Me.columnNinteiKokyoKifuSpecialKojogakuToki = MyBase.Columns("NinteiKokyoKifuSpecialKojogakuToki")
            Me.columnChushoTokuteiKeieiKojoKojoKanogakuZenkiKei = MyBase.Columns("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei")
            Me.columnChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei = MyBase.Columns("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei")
            Me.columnChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei = MyBase.Columns("ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei")
            Me.columnChushoTokuteiKeieiKojoKojoKanogakuToki = MyBase.Columns("ChushoTokuteiKeieiKojoKojoKanogakuToki")
            Me.columnChushoTokuteiKeieiKojoKojoKanogakuTokiKbn = MyBase.Columns("ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn")
            Me.columnChushoTokuteiKeieiKojoChokaKoseigakuToki = MyBase.Columns("ChushoTokuteiKeieiKojoChokaKoseigakuToki")
            Me.columnChushoTokuteiKeieiKojoSpecialKojogakuToki = MyBase.Columns("ChushoTokuteiKeieiKojoSpecialKojogakuToki")
            Me.columnKyuyoUpKojoKanogakuZenkiKei = MyBase.Columns("KyuyoUpKojoKanogakuZenkiKei")
            Me.columnKyuyoChokaKoseigakuZenkiKei = MyBase.Columns("KyuyoChokaKoseigakuZenkiKei")
            Me.columnKyuyoSpecialKojogakuZenkiKei = MyBase.Columns("KyuyoSpecialKojogakuZenkiKei")
            Me.columnKyuyoUpKojoKanogakuToki = MyBase.Columns("KyuyoUpKojoKanogakuToki")
            Me.columnKyuyoChokaKoseigakuToki = MyBase.Columns("KyuyoChokaKoseigakuToki")
            Me.columnKyuyoSpecialKojogakuToki = MyBase.Columns("KyuyoSpecialKojogakuToki")
            Me.columnNinteiKodoJohoSetsubiKojoKanogakuToki = MyBase.Columns("NinteiKodoJohoSetsubiKojoKanogakuToki")
            Me.columnNinteiKodoJohoSetsubiChokaKoseigakuToki = MyBase.Columns("NinteiKodoJohoSetsubiChokaKoseigakuToki")
            Me.columnNinteiKodoJohoSetsubiSpecialKojogakuToki = MyBase.Columns("NinteiKodoJohoSetsubiSpecialKojogakuToki")
            Me.columnJigyoTekioSetsubiKojoKanogakuJyohoToki = MyBase.Columns("JigyoTekioSetsubiKojoKanogakuJyohoToki")
            Me.columnJigyoTekioSetsubiChokaKoseigakuJyohoToki = MyBase.Columns("JigyoTekioSetsubiChokaKoseigakuJyohoToki")
            Me.columnJigyoTekioSetsubiSpecialKojogakuJyohoToki = MyBase.Columns("JigyoTekioSetsubiSpecialKojogakuJyohoToki")
            Me.columnJigyoTekioSetsubiKojoKanogakuKurinobeToki = MyBase.Columns("JigyoTekioSetsubiKojoKanogakuKurinobeToki")
            Me.columnJigyoTekioSetsubiChokaKoseigakuKurinobeToki = MyBase.Columns("JigyoTekioSetsubiChokaKoseigakuKurinobeToki")
            Me.columnJigyoTekioSetsubiSpecialKojogakuKurinobeToki = MyBase.Columns("JigyoTekioSetsubiSpecialKojogakuKurinobeToki")
            Me.columnJigyoTekioSetsubiKojoKanogakuKoritsukaToki = MyBase.Columns("JigyoTekioSetsubiKojoKanogakuKoritsukaToki")
            Me.columnJigyoTekioSetsubiChokaKoseigakuKoritsukaToki = MyBase.Columns("JigyoTekioSetsubiChokaKoseigakuKoritsukaToki")
            Me.columnJigyoTekioSetsubiSpecialKojogakuKoritsukaToki = MyBase.Columns("JigyoTekioSetsubiSpecialKojogakuKoritsukaToki")
            Me.columnSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei = MyBase.Columns("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei")
            Me.columnSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei = MyBase.Columns("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei")
            Me.columnSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei = MyBase.Columns("SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei")
            Me.columnSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei = MyBase.Columns("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei")
            Me.columnSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei = MyBase.Columns("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei")
            Me.columnSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei = MyBase.Columns("SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei")
            Me.columnSangyoKyosoryokuHandotaiKojoKanogakuToki = MyBase.Columns("SangyoKyosoryokuHandotaiKojoKanogakuToki")
            Me.columnSangyoKyosoryokuHandotaiChokaKoseigakuToki = MyBase.Columns("SangyoKyosoryokuHandotaiChokaKoseigakuToki")
            Me.columnSangyoKyosoryokuHandotaiSpecialKojogakuToki = MyBase.Columns("SangyoKyosoryokuHandotaiSpecialKojogakuToki")
            Me.columnSangyoKyosoryokuTokuteiKojoKanogakuToki = MyBase.Columns("SangyoKyosoryokuTokuteiKojoKanogakuToki")
            Me.columnSangyoKyosoryokuTokuteiChokaKoseigakuToki = MyBase.Columns("SangyoKyosoryokuTokuteiChokaKoseigakuToki")
            Me.columnSangyoKyosoryokuTokuteiSpecialKojogakuToki = MyBase.Columns("SangyoKyosoryokuTokuteiSpecialKojogakuToki")
            Me.columnFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei = MyBase.Columns("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei")
            Me.columnFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei = MyBase.Columns("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei")
            Me.columnFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei = MyBase.Columns("FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei")
            Me.columnFukkoSangyoKikaiShutokuKojoKanogakuToki = MyBase.Columns("FukkoSangyoKikaiShutokuKojoKanogakuToki")
            Me.columnFukkoSangyoKikaiShutokuChokaKoseigakuToki = MyBase.Columns("FukkoSangyoKikaiShutokuChokaKoseigakuToki")
            Me.columnFukkoSangyoKikaiShutokuSpecialKojogakuToki = MyBase.Columns("FukkoSangyoKikaiShutokuSpecialKojogakuToki")
            Me.columnFukkoSangyoKoyoKojoKanogakuToki = MyBase.Columns("FukkoSangyoKoyoKojoKanogakuToki")
            Me.columnFukkoSangyoKoyoChokaKoseigakuToki = MyBase.Columns("FukkoSangyoKoyoChokaKoseigakuToki")
            Me.columnFukkoSangyoKoyoSpecialKojogakuToki = MyBase.Columns("FukkoSangyoKoyoSpecialKojogakuToki")
            Me.columnTotalKojoKanogaku = MyBase.Columns("TotalKojoKanogaku")
            Me.columnTotalChokaKoseigaku = MyBase.Columns("TotalChokaKoseigaku")
            Me.columnTotalSpecialKojogaku = MyBase.Columns("TotalSpecialKojogaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

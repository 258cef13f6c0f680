Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

    'コンポーネント デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKikaiShutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiSpecialKojogakuKoritsukaToki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiSpecialKojogakuKoritsukaTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiSpecialKojogakuKurinobeToki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiSpecialKojogakuKurinobeTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtKyuyoSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKoyoSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtNinteiKokyoKifuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaishutokuSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoShikenkenkyuhiSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtKyuyoUpKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtKyuyoChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblKyuyoUpKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblKyuyoUpKojoKanogaku)
        Me.pnlMeisai.Controls.Add(Me.lblKyuyoUpKojoKanogakuNo)
        Me.pnlMeisai.Controls.Add(Me.lblKyuyoUpKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtShikenkenkyuhiSpecialKojogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine43)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubi)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiKoritsukaNo)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiJyohoNo)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine41)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine40)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine39)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine38)
        Me.pnlMeisai.Controls.Add(Me.lblJigyoTekioSetsubiToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoZenkiKeiNo)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKodoJohoSetsubi)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKodoJohoSetsubiNo)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKodoJohoSetsubiToki)
        Me.pnlMeisai.Controls.Add(Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine97)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuTatemonoShutokuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuTatemonoShutoku)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKeizaiKikaishutokuKojo)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine30)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine36)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblKokkasenryakuKikaishutokuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblKokkasenryakuKikaishutokuToki)
        Me.pnlMeisai.Controls.Add(Me.lblKokkasenryakuKikaishutoku)
        Me.pnlMeisai.Controls.Add(Me.txtChushoShikenkenkyuhiChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoShikenkenkyuhiKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoShikenkenkyuhiTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChushoShikenkenkyuhiToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoShikenkenkyuhi)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKoyoTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKoyoChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKoyoKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKoyoToki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutokuToki)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKoyo)
        Me.pnlMeisai.Controls.Add(Me.lblFukkoSangyoKikaiShutoku)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine11)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine35)
        Me.pnlMeisai.Controls.Add(Me.txtNinteiKokyoKifuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtNinteiKokyoKifuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaToki)
        Me.pnlMeisai.Controls.Add(Me.lblKokusaisenryakuSpecialKikaishutoku)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine34)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine33)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaishutokuKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtShikenkenkyuhiChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblShikenkenkyuhiToki)
        Me.pnlMeisai.Controls.Add(Me.lblShikenkenkyuhi)
        Me.pnlMeisai.Controls.Add(Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.txtSpecialShikenkenkyuhiKojoKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblSpecialShikenkenkyuhiTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblSpecialShikenkenkyuhiToki)
        Me.pnlMeisai.Controls.Add(Me.lblSpecialShikenkenkyuhi)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki)
        Me.pnlMeisai.Controls.Add(Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblKokusaisenryakuSpecialKikaishutokuToki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki)
        Me.pnlMeisai.Controls.Add(Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozokaZenkiKeiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuTatemonoShutokuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojo)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKokyoKifuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKokyoKifuToki)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine27)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine26)
        Me.pnlMeisai.Controls.Add(Me.txtShikenkenkyuhiKanogakuToki)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine16)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine20)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine13)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine19)
        Me.pnlMeisai.Controls.Add(Me.lblNinteiKokyoKifu)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKeizaiKikaishutokuKojoTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKeizaiKikaishutokuKojoToki)
        Me.pnlMeisai.Controls.Add(Me.lblChiikiKatsuryokuKoyozoka)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine14)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuChokaKoseigakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuChokaKoseigakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblShikenkenkyuhiKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine63)
        Me.pnlMeisai.Controls.Add(Me.lblKokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.txtKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuToki)
        Me.pnlMeisai.Controls.Add(Me.txtKokkasenryakuKikaishutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblKokkasenryakuKikaishutokuKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuZenkiKeiNo)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutoku)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine76)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutoku)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine72)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuToki)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuZenkiKeiNo)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine70)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine53)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine48)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine46)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine37)
        Me.pnlMeisai.Controls.Add(Me.lblShikenkenkyuhiTokiNo)
        Me.pnlMeisai.Controls.Add(Me.lblYen4)
        Me.pnlMeisai.Controls.Add(Me.lblYen3)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine18)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine28)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaishutokuChokaKoseigakuToki)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine56)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaishutokuKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki)
        Me.pnlMeisai.Controls.Add(Me.YenUnitLabel5)
        Me.pnlMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMeisai.Location = New System.Drawing.Point(4, 241)
        Me.pnlMeisai.Name = "pnlMeisai"
        Me.pnlMeisai.Size = New System.Drawing.Size(841, 220)
        Me.pnlMeisai.TabIndex = 6
        '
        'txtKyuyoSpecialKojogakuZenkiKei
        '
        Me.txtKyuyoSpecialKojogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSpecialKojogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoSpecialKojogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
        Me.txtKyuyoSpecialKojogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoSpecialKojogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSpecialKojogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoSpecialKojogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoSpecialKojogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSpecialKojogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(681, 834)
        Me.txtKyuyoSpecialKojogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoSpecialKojogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoSpecialKojogakuZenkiKei.Name = "txtKyuyoSpecialKojogakuZenkiKei"
        Me.txtKyuyoSpecialKojogakuZenkiKei.ReadOnly = True
        Me.txtKyuyoSpecialKojogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoSpecialKojogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSpecialKojogakuZenkiKei.TabIndex = 2347
        Me.txtKyuyoSpecialKojogakuZenkiKei.TabStop = False
        Me.txtKyuyoSpecialKojogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoSpecialKojogakuZenkiKei.Value = Nothing
        '
        'txtKyuyoChokaKoseigakuZenkiKei
        '
        Me.txtKyuyoChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
        Me.txtKyuyoChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(523, 834)
        Me.txtKyuyoChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoChokaKoseigakuZenkiKei.Name = "txtKyuyoChokaKoseigakuZenkiKei"
        Me.txtKyuyoChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtKyuyoChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoChokaKoseigakuZenkiKei.TabIndex = 2346
        Me.txtKyuyoChokaKoseigakuZenkiKei.TabStop = False
        Me.txtKyuyoChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtKyuyoUpKojoKanogakuZenkiKei
        '
        Me.txtKyuyoUpKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Location = New System.Drawing.Point(365, 834)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Name = "txtKyuyoUpKojoKanogakuZenkiKei"
        Me.txtKyuyoUpKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.TabIndex = 2345
        Me.txtKyuyoUpKojoKanogakuZenkiKei.TabStop = False
        Me.txtKyuyoUpKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigakuToki
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Location = New System.Drawing.Point(523, 1293)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigakuToki"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.TabIndex = 56
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki.Value = Nothing
        '
        'txtSangyoKyosoryokuHandotaiChokaKoseigakuToki
        '
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Location = New System.Drawing.Point(523, 1242)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Name = "txtSangyoKyosoryokuHandotaiChokaKoseigakuToki"
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.TabIndex = 53
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki.Value = Nothing
        '
        'lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2
        '
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.Location = New System.Drawing.Point(465, 1329)
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.Name = "lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2"
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.TabIndex = 2343
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.Text = "31"
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2
        '
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.Location = New System.Drawing.Point(623, 1329)
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.Name = "lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2"
    End Sub
End Class

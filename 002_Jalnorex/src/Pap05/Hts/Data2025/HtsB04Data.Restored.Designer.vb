' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data

    Partial Public Class M_HtsB04DataTable
        Public ReadOnly Property SonkinSannyuFutaizeiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuFutaizeiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property ShokyakuChokagakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuChokagakuSogaku
            End Get
        End Property

        Public ReadOnly Property ShokyakuChokagakuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuChokagakuRyuho
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuYakuinKyuyoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuYakuinKyuyoSogaku
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuYakuinKyuyoShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuYakuinKyuyoShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuYakuinKyuyoShagaiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuYakuinKyuyoShagaiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuKousaihiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuKousaihiSogaku
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuKousaihiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuKousaihiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KasanJiyoTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanJiyoTotalSogaku
            End Get
        End Property

        Public ReadOnly Property KasanJiyoTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanJiyoTotalRyuho
            End Get
        End Property

        Public ReadOnly Property KasanJiyoTotalShagaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanJiyoTotalShagaiKbn
            End Get
        End Property

        Public ReadOnly Property KasanJiyoTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanJiyoTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property KasanJiyoTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanJiyoTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KasanTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanTotalSogaku
            End Get
        End Property

        Public ReadOnly Property KasanTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanTotalRyuho
            End Get
        End Property

        Public ReadOnly Property KasanTotalShagaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanTotalShagaiKbn
            End Get
        End Property

        Public ReadOnly Property KasanTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property KasanTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property TokininnyoGenkashokyakugakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokininnyoGenkashokyakugakuSogaku
            End Get
        End Property

        Public ReadOnly Property TokininnyoGenkashokyakugakuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokininnyoGenkashokyakugakuRyuho
            End Get
        End Property

        Public ReadOnly Property NozeiJutoJigyoZeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeiJutoJigyoZeiSogaku
            End Get
        End Property

        Public ReadOnly Property NozeiJutoJigyoZeiRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeiJutoJigyoZeiRyuho
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuUketorihaitoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuUketorihaitoSogaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuUketorihaitoShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuUketorihaitoShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuForeignSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuForeignSogaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuForeignShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuForeignShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuJuzoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuJuzoSogaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuJuzoShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuJuzoShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuTekikakuGenbutsuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuTekikakuGenbutsuSogaku
            End Get
        End Property

        Public ReadOnly Property EkikinFusannyuTekikakuGenbutsuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuTekikakuGenbutsuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property HojinZeiChukanKampuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiChukanKampuSogaku
            End Get
        End Property

        Public ReadOnly Property HojinZeiChukanKampuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiChukanKampuRyuho
            End Get
        End Property

        Public ReadOnly Property KurimodoshiKampuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurimodoshiKampuSogaku
            End Get
        End Property

        Public ReadOnly Property KurimodoshiKampuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurimodoshiKampuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property GenzanJiyoTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJiyoTotalSogaku
            End Get
        End Property

        Public ReadOnly Property GenzanJiyoTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJiyoTotalRyuho
            End Get
        End Property

        Public ReadOnly Property GenzanJiyoTotalShagaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJiyoTotalShagaiKbn
            End Get
        End Property

        Public ReadOnly Property GenzanJiyoTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJiyoTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property GenzanJiyoTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJiyoTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property GenzanTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanTotalSogaku
            End Get
        End Property

        Public ReadOnly Property GenzanTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanTotalRyuho
            End Get
        End Property

        Public ReadOnly Property GenzanTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property GenzanTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KariTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalSogaku
            End Get
        End Property

        Public ReadOnly Property KariTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalRyuho
            End Get
        End Property

        Public ReadOnly Property KariTotalShagaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalShagaiKbn
            End Get
        End Property

        Public ReadOnly Property KariTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property KariTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KanrenshaShiharaiRishiSonkinFusannyuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanrenshaShiharaiRishiSonkinFusannyuSogaku
            End Get
        End Property

        Public ReadOnly Property KanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property ChokaRishiSonkinSannyuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaRishiSonkinSannyuSogaku
            End Get
        End Property

        Public ReadOnly Property ChokaRishiSonkinSannyuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaRishiSonkinSannyuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KariTotal2SogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotal2Sogaku
            End Get
        End Property

        Public ReadOnly Property KariTotal2RyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotal2Ryuho
            End Get
        End Property

        Public ReadOnly Property KariTotal2ShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotal2ShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property KariTotal2ShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotal2ShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuKifukinSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuKifukinSogaku
            End Get
        End Property

        Public ReadOnly Property SonkinFusannyuKifukinShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinFusannyuKifukinShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property OkinawaSpecialKokusaiSenryakuSonkinEkikinSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku
            End Get
        End Property

        Public ReadOnly Property OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KojoShotokuZeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZeiSogaku
            End Get
        End Property

        Public ReadOnly Property KojoShotokuZeiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZeiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KojoShotokuZeiShagaiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZeiShagaiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property KojoForeignHojinZeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoForeignHojinZeiSogaku
            End Get
        End Property

        Public ReadOnly Property KojoForeignHojinZeiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoForeignHojinZeiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KojoForeignHojinZeiShagaiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoForeignHojinZeiShagaiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property ForeignShotokuZeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotokuZeiSogaku
            End Get
        End Property

        Public ReadOnly Property ForeignShotokuZeiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotokuZeiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SonkinSannyuKumiaiSonshitsugakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuKumiaiSonshitsugakuSogaku
            End Get
        End Property

        Public ReadOnly Property SonkinSannyuKumiaiSonshitsugakuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuKumiaiSonshitsugakuRyuho
            End Get
        End Property

        Public ReadOnly Property TotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSogaku
            End Get
        End Property

        Public ReadOnly Property TotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRyuho
            End Get
        End Property

        Public ReadOnly Property TotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property TotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property ShinKoshoTankoSpecialKojoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinKoshoTankoSpecialKojoSogaku
            End Get
        End Property

        Public ReadOnly Property ShinKoshoTankoSpecialKojoShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinKoshoTankoSpecialKojoShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property TaigaisenpakuSonkinEkikinSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaigaisenpakuSonkinEkikinSogaku
            End Get
        End Property

        Public ReadOnly Property TaigaisenpakuSonkinEkikinShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaigaisenpakuSonkinEkikinShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SokeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSokeiSogaku
            End Get
        End Property

        Public ReadOnly Property SokeiRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSokeiRyuho
            End Get
        End Property

        Public ReadOnly Property SokeiShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSokeiShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property SokeiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSokeiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property EkikinsannyuKeiyakuHaitoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinsannyuKeiyakuHaitoSogaku
            End Get
        End Property

        Public ReadOnly Property EkikinsannyuKeiyakuHaitoRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinsannyuKeiyakuHaitoRyuho
            End Get
        End Property

        Public ReadOnly Property EkikinsannyuKeiyakuHaitoShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinsannyuKeiyakuHaitoShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property TokuteiMokutekiShiharaihaitoSonkinsannyuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku
            End Get
        End Property

        Public ReadOnly Property TokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho
            End Get
        End Property

        Public ReadOnly Property TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property ChukanKurimodoshiKampuSaigaiKessonEkikinSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinSogaku
            End Get
        End Property

        Public ReadOnly Property ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property ItenShisanJotoRiekiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItenShisanJotoRiekiSogaku
            End Get
        End Property

        Public ReadOnly Property ItenShisanJotoRiekiShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItenShisanJotoRiekiShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SashihikiTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotalSogaku
            End Get
        End Property

        Public ReadOnly Property SashihikiTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotalRyuho
            End Get
        End Property

        Public ReadOnly Property SashihikiTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property SashihikiTotalShagaiKingakuSotogakiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotalShagaiKingakuSotogakiKbn
            End Get
        End Property

        Public ReadOnly Property SashihikiTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SashihikiTotalShagaiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotalShagaiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property KessonKinSonkinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinSonkinSannyugaku
            End Get
        End Property

        Public ReadOnly Property KessonKinSonkinSannyugakuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinSonkinSannyugakuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KessonKinSashihikiTotalSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinSashihikiTotalSogaku
            End Get
        End Property

        Public ReadOnly Property KessonKinSashihikiTotalRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinSashihikiTotalRyuho
            End Get
        End Property

        Public ReadOnly Property KessonKinSashihikiTotalShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinSashihikiTotalShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property KessonKinSashihikiTotalShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinSashihikiTotalShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property KessonKinTokiKojogakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinTokiKojogakuSogaku
            End Get
        End Property

        Public ReadOnly Property KessonKinTokiKojogakuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinTokiKojogakuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku
            End Get
        End Property

        Public ReadOnly Property NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho
            End Get
        End Property

        Public ReadOnly Property KansaiChubuSaitoshiJumbiKinSonkinsannyuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku
            End Get
        End Property

        Public ReadOnly Property KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho
            End Get
        End Property

        Public ReadOnly Property SpecialKanjokuriireSonkinSannyugakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialKanjokuriireSonkinSannyugakuSogaku
            End Get
        End Property

        Public ReadOnly Property SpecialKanjokuriireSonkinSannyugakuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialKanjokuriireSonkinSannyugakuRyuho
            End Get
        End Property

        Public ReadOnly Property SpecialKanjokuriireSonkinSannyugakuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialKanjokuriireSonkinSannyugakuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property PatentJotoSpecialKojoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatentJotoSpecialKojoSogaku
            End Get
        End Property

        Public ReadOnly Property PatentJotoSpecialKojoShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatentJotoSpecialKojoShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property SonkinSannyuZanyoZaisanSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuZanyoZaisanSogaku
            End Get
        End Property

        Public ReadOnly Property SonkinSannyuZanyoZaisanRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuZanyoZaisanRyuho
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuSogaku
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuRyuho
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuShagaiKingakuSotogakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuShagaiKingakuSotogaki
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuShagaiKingakuSotogakiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuShagaiKingakuSotogakiKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuShagaiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuShagaiKingaku
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuShagaiKingakuiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuShagaiKingakuiKbn
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB04Row
            Get
                Return CType(Me.Rows(index),M_HtsB04Row)
            End Get
        End Property

        Public Overloads Sub AddM_HtsB04Row(ByVal row As M_HtsB04Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsB04Row
        Public Sub SetTokiriekiShagaiOtherNull()
            Me(Me.tableM_HtsB04.TokiriekiShagaiOtherColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShokyakuChokagakuRyuhoNull()
            Me(Me.tableM_HtsB04.ShokyakuChokagakuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonkinFusannyuYakuinKyuyoShagaiKingakuNull()
            Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokininnyoGenkashokyakugakuRyuhoNull()
            Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetEkikinFusannyuForeignShagaiKingakuNull()
            Me(Me.tableM_HtsB04.EkikinFusannyuForeignShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetEkikinFusannyuJuzoShagaiKingakuNull()
            Me(Me.tableM_HtsB04.EkikinFusannyuJuzoShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetEkikinFusannyuTekikakuGenbutsuShagaiKingakuNull()
            Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinZeiChukanKampuRyuhoNull()
            Me(Me.tableM_HtsB04.HojinZeiChukanKampuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKurimodoshiKampuShagaiKingakuNull()
            Me(Me.tableM_HtsB04.KurimodoshiKampuShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuNull()
            Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChokaRishiSonkinSannyuShagaiKingakuNull()
            Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuNull()
            Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKojoShotokuZeiShagaiKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuKbnColumn)
        End Function

        Public Sub SetKojoForeignHojinZeiShagaiKingakuNull()
            Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignShotokuZeiShagaiKingakuNull()
            Me(Me.tableM_HtsB04.ForeignShotokuZeiShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonkinSannyuKumiaiSonshitsugakuRyuhoNull()
            Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShinKoshoTankoSpecialKojoShagaiKingakuNull()
            Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTaigaisenpakuSonkinEkikinShagaiKingakuNull()
            Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetEkikinsannyuKeiyakuHaitoRyuhoNull()
            Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetEkikinsannyuKeiyakuHaitoShagaiKingakuNull()
            Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiMokutekiShiharaihaitoSonkinsannyuSogakuNull()
            Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoNull()
            Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuNull()
            Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetItenShisanJotoRiekiSogakuNull()
            Me(Me.tableM_HtsB04.ItenShisanJotoRiekiSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetItenShisanJotoRiekiShagaiKingakuNull()
            Me(Me.tableM_HtsB04.ItenShisanJotoRiekiShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiTotalShagaiKingakuSotogakiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiKbnColumn)
        End Function

        Public Function IsSashihikiTotalShagaiKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuKbnColumn)
        End Function

        Public Sub SetNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoNull()
            Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoNull()
            Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSpecialKanjokuriireSonkinSannyugakuRyuhoNull()
            Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSpecialKanjokuriireSonkinSannyugakuShagaiKingakuNull()
            Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetPatentJotoSpecialKojoSogakuNull()
            Me(Me.tableM_HtsB04.PatentJotoSpecialKojoSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetPatentJotoSpecialKojoShagaiKingakuNull()
            Me(Me.tableM_HtsB04.PatentJotoSpecialKojoShagaiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonkinSannyuZanyoZaisanRyuhoNull()
            Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanRyuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuKingakuShagaiKingakuSotogakiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiKbnColumn)
        End Function

        Public Function IsShotokuKingakuShagaiKingakuiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuiKbnColumn)
        End Function

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB04.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB04.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB04.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace

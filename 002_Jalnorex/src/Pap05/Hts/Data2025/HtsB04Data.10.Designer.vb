Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB04Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB04Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal TokiriekiSogaku As Decimal,  _
                    ByVal TokiriekiNozeiJuto As Decimal,  _
                    ByVal TokiriekiRyuho As Decimal,  _
                    ByVal TokiriekiShagaiHaito As Decimal,  _
                    ByVal TokiriekiShagaiOther As Decimal,  _
                    ByVal SonkinSannyuHojinZeiSogaku As Decimal,  _
                    ByVal SonkinSannyuHojinZeiRyuho As Decimal,  _
                    ByVal SonkinSannyuDofukemminZeiSogaku As Decimal,  _
                    ByVal SonkinSannyuDofukemminZeiRyuho As Decimal,  _
                    ByVal SonkinSannyuNozeiJutoKinSogaku As Decimal,  _
                    ByVal SonkinSannyuNozeiJutoKinRyuho As Decimal,  _
                    ByVal SonkinSannyuFutaizeiSogaku As Decimal,  _
                    ByVal SonkinSannyuFutaizeiShagaiKbn As String,  _
                    ByVal SonkinSannyuFutaizeiShagaiKingaku As Decimal,  _
                    ByVal ShokyakuChokagakuSogaku As Decimal,  _
                    ByVal ShokyakuChokagakuRyuho As Decimal,  _
                    ByVal SonkinFusannyuYakuinKyuyoSogaku As Decimal,  _
                    ByVal SonkinFusannyuYakuinKyuyoShagaiKingaku As Decimal,  _
                    ByVal SonkinFusannyuYakuinKyuyoShagaiKingakuKbn As Boolean,  _
                    ByVal SonkinFusannyuKousaihiSogaku As Decimal,  _
                    ByVal SonkinFusannyuKousaihiShagaiKingaku As Decimal,  _
                    ByVal KasanJiyoTotalSogaku As Decimal,  _
                    ByVal KasanJiyoTotalRyuho As Decimal,  _
                    ByVal KasanJiyoTotalShagaiKbn As String,  _
                    ByVal KasanJiyoTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal KasanJiyoTotalShagaiKingaku As Decimal,  _
                    ByVal KasanTotalSogaku As Decimal,  _
                    ByVal KasanTotalRyuho As Decimal,  _
                    ByVal KasanTotalShagaiKbn As String,  _
                    ByVal KasanTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal KasanTotalShagaiKingaku As Decimal,  _
                    ByVal TokininnyoGenkashokyakugakuSogaku As Decimal,  _
                    ByVal TokininnyoGenkashokyakugakuRyuho As Decimal,  _
                    ByVal NozeiJutoJigyoZeiSogaku As Decimal,  _
                    ByVal NozeiJutoJigyoZeiRyuho As Decimal,  _
                    ByVal EkikinFusannyuUketorihaitoSogaku As Decimal,  _
                    ByVal EkikinFusannyuUketorihaitoShagaiKingaku As Decimal,  _
                    ByVal EkikinFusannyuForeignSogaku As Decimal,  _
                    ByVal EkikinFusannyuForeignShagaiKingaku As Decimal,  _
                    ByVal EkikinFusannyuJuzoSogaku As Decimal,  _
                    ByVal EkikinFusannyuJuzoShagaiKingaku As Decimal,  _
                    ByVal EkikinFusannyuTekikakuGenbutsuSogaku As Decimal,  _
                    ByVal EkikinFusannyuTekikakuGenbutsuShagaiKingaku As Decimal,  _
                    ByVal HojinZeiChukanKampuSogaku As Decimal,  _
                    ByVal HojinZeiChukanKampuRyuho As Decimal,  _
                    ByVal KurimodoshiKampuSogaku As Decimal,  _
                    ByVal KurimodoshiKampuShagaiKingaku As Decimal,  _
                    ByVal GenzanJiyoTotalSogaku As Decimal,  _
                    ByVal GenzanJiyoTotalRyuho As Decimal,  _
                    ByVal GenzanJiyoTotalShagaiKbn As String,  _
                    ByVal GenzanJiyoTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal GenzanJiyoTotalShagaiKingaku As Decimal,  _
                    ByVal GenzanTotalSogaku As Decimal,  _
                    ByVal GenzanTotalRyuho As Decimal,  _
                    ByVal GenzanTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal GenzanTotalShagaiKingaku As Decimal,  _
                    ByVal KariTotalSogaku As Decimal,  _
                    ByVal KariTotalRyuho As Decimal,  _
                    ByVal KariTotalShagaiKbn As String,  _
                    ByVal KariTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal KariTotalShagaiKingaku As Decimal,  _
                    ByVal KanrenshaShiharaiRishiSonkinFusannyuSogaku As Decimal,  _
                    ByVal KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku As Decimal,  _
                    ByVal ChokaRishiSonkinSannyuSogaku As Decimal,  _
                    ByVal ChokaRishiSonkinSannyuShagaiKingaku As Decimal,  _
                    ByVal KariTotal2Sogaku As Decimal,  _
                    ByVal KariTotal2Ryuho As Decimal,  _
                    ByVal KariTotal2ShagaiKingakuSotogaki As Decimal,  _
                    ByVal KariTotal2ShagaiKingaku As Decimal,  _
                    ByVal SonkinFusannyuKifukinSogaku As Decimal,  _
                    ByVal SonkinFusannyuKifukinShagaiKingaku As Decimal,  _
                    ByVal OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku As Decimal,  _
                    ByVal OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku As Decimal,  _
                    ByVal KojoShotokuZeiSogaku As Decimal,  _
                    ByVal KojoShotokuZeiShagaiKingaku As Decimal,  _
                    ByVal KojoShotokuZeiShagaiKingakuKbn As Boolean,  _
                    ByVal KojoForeignHojinZeiSogaku As Decimal,  _
                    ByVal KojoForeignHojinZeiShagaiKingaku As Decimal,  _
                    ByVal KojoForeignHojinZeiShagaiKingakuKbn As Boolean,  _
                    ByVal ForeignShotokuZeiSogaku As Decimal,  _
                    ByVal ForeignShotokuZeiShagaiKingaku As Decimal,  _
                    ByVal SonkinSannyuKumiaiSonshitsugakuSogaku As Decimal,  _
                    ByVal SonkinSannyuKumiaiSonshitsugakuRyuho As Decimal,  _
                    ByVal TotalSogaku As Decimal,  _
                    ByVal TotalRyuho As Decimal,  _
                    ByVal TotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal TotalShagaiKingaku As Decimal,  _
                    ByVal ShinKoshoTankoSpecialKojoSogaku As Decimal,  _
                    ByVal ShinKoshoTankoSpecialKojoShagaiKingaku As Decimal,  _
                    ByVal TaigaisenpakuSonkinEkikinSogaku As Decimal,  _
                    ByVal TaigaisenpakuSonkinEkikinShagaiKingaku As Decimal,  _
                    ByVal SokeiSogaku As Decimal,  _
                    ByVal SokeiRyuho As Decimal,  _
                    ByVal SokeiShagaiKingakuSotogaki As Decimal,  _
                    ByVal SokeiShagaiKingaku As Decimal,  _
                    ByVal EkikinsannyuKeiyakuHaitoSogaku As Decimal,  _
                    ByVal EkikinsannyuKeiyakuHaitoRyuho As Decimal,  _
                    ByVal EkikinsannyuKeiyakuHaitoShagaiKingaku As Decimal,  _
                    ByVal TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku As Decimal,  _
                    ByVal TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho As Decimal,  _
                    ByVal TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku As Decimal,  _
                    ByVal ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku As Decimal,  _
                    ByVal ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku As Decimal,  _
                    ByVal ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn As Boolean,  _
                    ByVal ItenShisanJotoRiekiSogaku As Decimal,  _
                    ByVal ItenShisanJotoRiekiShagaiKingaku As Decimal,  _
                    ByVal SashihikiTotalSogaku As Decimal,  _
                    ByVal SashihikiTotalRyuho As Decimal,  _
                    ByVal SashihikiTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal SashihikiTotalShagaiKingakuSotogakiKbn As Boolean,  _
                    ByVal SashihikiTotalShagaiKingaku As Decimal,  _
                    ByVal SashihikiTotalShagaiKingakuKbn As Boolean,  _
                    ByVal KessonKinSonkinSannyugaku As Decimal,  _
                    ByVal KessonKinSonkinSannyugakuShagaiKingaku As Decimal,  _
                    ByVal KessonKinSashihikiTotalSogaku As Decimal,  _
                    ByVal KessonKinSashihikiTotalRyuho As Decimal,  _
                    ByVal KessonKinSashihikiTotalShagaiKingakuSotogaki As Decimal,  _
                    ByVal KessonKinSashihikiTotalShagaiKingaku As Decimal,  _
                    ByVal KessonKinTokiKojogakuSogaku As Decimal,  _
                    ByVal KessonKinTokiKojogakuShagaiKingaku As Decimal,  _
                    ByVal NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku As Decimal,  _
                    ByVal NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho As Decimal,  _
                    ByVal KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku As Decimal,  _
                    ByVal KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho As Decimal,  _
                    ByVal SpecialKanjokuriireSonkinSannyugakuSogaku As Decimal,  _
                    ByVal SpecialKanjokuriireSonkinSannyugakuRyuho As Decimal,  _
                    ByVal SpecialKanjokuriireSonkinSannyugakuShagaiKingaku As Decimal,  _
                    ByVal PatentJotoSpecialKojoSogaku As Decimal,  _
                    ByVal PatentJotoSpecialKojoShagaiKingaku As Decimal,  _
                    ByVal SonkinSannyuZanyoZaisanSogaku As Decimal,  _
                    ByVal SonkinSannyuZanyoZaisanRyuho As Decimal,  _
                    ByVal ShotokuKingakuSogaku As Decimal,  _
                    ByVal ShotokuKingakuRyuho As Decimal,  _
                    ByVal ShotokuKingakuShagaiKingakuSotogaki As Decimal,  _
                    ByVal ShotokuKingakuShagaiKingakuSotogakiKbn As Boolean,  _
                    ByVal ShotokuKingakuShagaiKingaku As Decimal,  _
                    ByVal ShotokuKingakuShagaiKingakuiKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB04Row
            Dim rowM_HtsB04Row As M_HtsB04Row = CType(Me.NewRow,M_HtsB04Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TokiriekiSogaku, TokiriekiNozeiJuto, TokiriekiRyuho, TokiriekiShagaiHaito, TokiriekiShagaiOther, SonkinSannyuHojinZeiSogaku, SonkinSannyuHojinZeiRyuho, SonkinSannyuDofukemminZeiSogaku, SonkinSannyuDofukemminZeiRyuho, SonkinSannyuNozeiJutoKinSogaku, SonkinSannyuNozeiJutoKinRyuho, SonkinSannyuFutaizeiSogaku, SonkinSannyuFutaizeiShagaiKbn, SonkinSannyuFutaizeiShagaiKingaku, ShokyakuChokagakuSogaku, ShokyakuChokagakuRyuho, SonkinFusannyuYakuinKyuyoSogaku, SonkinFusannyuYakuinKyuyoShagaiKingaku, SonkinFusannyuYakuinKyuyoShagaiKingakuKbn, SonkinFusannyuKousaihiSogaku, SonkinFusannyuKousaihiShagaiKingaku, KasanJiyoTotalSogaku, KasanJiyoTotalRyuho, KasanJiyoTotalShagaiKbn, KasanJiyoTotalShagaiKingakuSotogaki, KasanJiyoTotalShagaiKingaku, KasanTotalSogaku, KasanTotalRyuho, KasanTotalShagaiKbn, KasanTotalShagaiKingakuSotogaki, KasanTotalShagaiKingaku, TokininnyoGenkashokyakugakuSogaku, TokininnyoGenkashokyakugakuRyuho, NozeiJutoJigyoZeiSogaku, NozeiJutoJigyoZeiRyuho, EkikinFusannyuUketorihaitoSogaku, EkikinFusannyuUketorihaitoShagaiKingaku, EkikinFusannyuForeignSogaku, EkikinFusannyuForeignShagaiKingaku, EkikinFusannyuJuzoSogaku, EkikinFusannyuJuzoShagaiKingaku, EkikinFusannyuTekikakuGenbutsuSogaku, EkikinFusannyuTekikakuGenbutsuShagaiKingaku, HojinZeiChukanKampuSogaku, HojinZeiChukanKampuRyuho, KurimodoshiKampuSogaku, KurimodoshiKampuShagaiKingaku, GenzanJiyoTotalSogaku, GenzanJiyoTotalRyuho, GenzanJiyoTotalShagaiKbn, GenzanJiyoTotalShagaiKingakuSotogaki, GenzanJiyoTotalShagaiKingaku, GenzanTotalSogaku, GenzanTotalRyuho, GenzanTotalShagaiKingakuSotogaki, GenzanTotalShagaiKingaku, KariTotalSogaku, KariTotalRyuho, KariTotalShagaiKbn, KariTotalShagaiKingakuSotogaki, KariTotalShagaiKingaku, KanrenshaShiharaiRishiSonkinFusannyuSogaku, KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku, ChokaRishiSonkinSannyuSogaku, ChokaRishiSonkinSannyuShagaiKingaku, KariTotal2Sogaku, KariTotal2Ryuho, KariTotal2ShagaiKingakuSotogaki, KariTotal2ShagaiKingaku, SonkinFusannyuKifukinSogaku, SonkinFusannyuKifukinShagaiKingaku, OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku, OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku, KojoShotokuZeiSogaku, KojoShotokuZeiShagaiKingaku, KojoShotokuZeiShagaiKingakuKbn, KojoForeignHojinZeiSogaku, KojoForeignHojinZeiShagaiKingaku, KojoForeignHojinZeiShagaiKingakuKbn, ForeignShotokuZeiSogaku, ForeignShotokuZeiShagaiKingaku, SonkinSannyuKumiaiSonshitsugakuSogaku, SonkinSannyuKumiaiSonshitsugakuRyuho, TotalSogaku, TotalRyuho, TotalShagaiKingakuSotogaki, TotalShagaiKingaku, ShinKoshoTankoSpecialKojoSogaku, ShinKoshoTankoSpecialKojoShagaiKingaku, TaigaisenpakuSonkinEkikinSogaku, TaigaisenpakuSonkinEkikinShagaiKingaku, SokeiSogaku, SokeiRyuho, SokeiShagaiKingakuSotogaki, SokeiShagaiKingaku, EkikinsannyuKeiyakuHaitoSogaku, EkikinsannyuKeiyakuHaitoRyuho, EkikinsannyuKeiyakuHaitoShagaiKingaku, TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku, TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho, TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku, ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn, ItenShisanJotoRiekiSogaku, ItenShisanJotoRiekiShagaiKingaku, SashihikiTotalSogaku, SashihikiTotalRyuho, SashihikiTotalShagaiKingakuSotogaki, SashihikiTotalShagaiKingakuSotogakiKbn, SashihikiTotalShagaiKingaku, SashihikiTotalShagaiKingakuKbn, KessonKinSonkinSannyugaku, KessonKinSonkinSannyugakuShagaiKingaku, KessonKinSashihikiTotalSogaku, KessonKinSashihikiTotalRyuho, KessonKinSashihikiTotalShagaiKingakuSotogaki, KessonKinSashihikiTotalShagaiKingaku, KessonKinTokiKojogakuSogaku, KessonKinTokiKojogakuShagaiKingaku, NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku, NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho, KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku, KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho, SpecialKanjokuriireSonkinSannyugakuSogaku, SpecialKanjokuriireSonkinSannyugakuRyuho, SpecialKanjokuriireSonkinSannyugakuShagaiKingaku, PatentJotoSpecialKojoSogaku, PatentJotoSpecialKojoShagaiKingaku, SonkinSannyuZanyoZaisanSogaku, SonkinSannyuZanyoZaisanRyuho, ShotokuKingakuSogaku, ShotokuKingakuRyuho, ShotokuKingakuShagaiKingakuSotogaki, ShotokuKingakuShagaiKingakuSotogakiKbn, ShotokuKingakuShagaiKingaku, ShotokuKingakuShagaiKingakuiKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB04Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB04Row)
            Return rowM_HtsB04Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB04Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB04DataTable = CType(MyBase.Clone,M_HtsB04DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB04DataTable()
        End Function
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsIryoHojinKeisanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsIryoHojinKeisanshoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsIryoHojinKeisanshoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnSoShotokuKingaku = MyBase.Columns("SoShotokuKingaku")
            Me.columnIryohokengyoShokuKingaku = MyBase.Columns("IryohokengyoShokuKingaku")
            Me.columnSonotaShotokuKingaku = MyBase.Columns("SonotaShotokuKingaku")
            Me.columnTochiJoto = MyBase.Columns("TochiJoto")
            Me.columnShakaihokenIryoShunyu = MyBase.Columns("ShakaihokenIryoShunyu")
            Me.columnIryohokengyoSoShunyu = MyBase.Columns("IryohokengyoSoShunyu")
            Me.columnShakaihokenShotokuKingaku = MyBase.Columns("ShakaihokenShotokuKingaku")
            Me.columnShakaihokenShotokuKingakuKbn = MyBase.Columns("ShakaihokenShotokuKingakuKbn")
            Me.columnTokiShotokuKingaku = MyBase.Columns("TokiShotokuKingaku")
            Me.columnKurikoshikessonTokiKojogaku = MyBase.Columns("KurikoshikessonTokiKojogaku")
            Me.columnKurikoshikessonTokiKojogakuKbn = MyBase.Columns("KurikoshikessonTokiKojogakuKbn")
            Me.columnKazeihyojunShotokukingaku = MyBase.Columns("KazeihyojunShotokukingaku")
            Me.columnShakaiHokenKenkoHoken = MyBase.Columns("ShakaiHokenKenkoHoken")
            Me.columnShakaiHokenKokuminKenkoHoken = MyBase.Columns("ShakaiHokenKokuminKenkoHoken")
            Me.columnShakaiHokenKoreishaIryoKakuho = MyBase.Columns("ShakaiHokenKoreishaIryoKakuho")
            Me.columnShakaiHokenSeninHoken = MyBase.Columns("ShakaiHokenSeninHoken")
            Me.columnShakaiHokenKokkaKomuinKyosaiKumiai = MyBase.Columns("ShakaiHokenKokkaKomuinKyosaiKumiai")
            Me.columnShakaiHokenBoeishoShokuinKyuyo = MyBase.Columns("ShakaiHokenBoeishoShokuinKyuyo")
            Me.columnShakaiHokenChihoKomuinKyosaiKumiai = MyBase.Columns("ShakaiHokenChihoKomuinKyosaiKumiai")
            Me.columnShakaiHokenShigakuKyoshokuinKyosai = MyBase.Columns("ShakaiHokenShigakuKyoshokuinKyosai")
            Me.columnShakaiHokenSenshobyoshaTokubetsu = MyBase.Columns("ShakaiHokenSenshobyoshaTokubetsu")
            Me.columnShakaiHokenBoshiHogo = MyBase.Columns("ShakaiHokenBoshiHogo")
            Me.columnShakaiHokenJidoFukushi = MyBase.Columns("ShakaiHokenJidoFukushi")
            Me.columnShakaiHokenGenbakuHibakushaEngo = MyBase.Columns("ShakaiHokenGenbakuHibakushaEngo")
            Me.columnShakaiHokenSeikatsuHogo = MyBase.Columns("ShakaiHokenSeikatsuHogo")
            Me.columnShakaiHokenChugokuZanryuJiritsuShien = MyBase.Columns("ShakaiHokenChugokuZanryuJiritsuShien")
            Me.columnShakaiHokenSeishinHoken = MyBase.Columns("ShakaiHokenSeishinHoken")
            Me.columnShakaiHokenMayakuTorishimari = MyBase.Columns("ShakaiHokenMayakuTorishimari")
            Me.columnShakaiHokenKansenYobo = MyBase.Columns("ShakaiHokenKansenYobo")
            Me.columnShakaiHokenShinshinSoshitsu = MyBase.Columns("ShakaiHokenShinshinSoshitsu")
            Me.columnShakaiHokenKaigoHoken = MyBase.Columns("ShakaiHokenKaigoHoken")
            Me.columnShakaiHokenShogaishaNichijoseikatsu = MyBase.Columns("ShakaiHokenShogaishaNichijoseikatsu")
            Me.columnShakaiHokenNanbyoKanja = MyBase.Columns("ShakaiHokenNanbyoKanja")
            Me.columnShakaiHokenKomokumei = MyBase.Columns("ShakaiHokenKomokumei")
            Me.columnShakaiHokenKingaku = MyBase.Columns("ShakaiHokenKingaku")
            Me.columnShakaiHokenKei = MyBase.Columns("ShakaiHokenKei")
            Me.columnSonotaRodoshaSaigaiHoshoHoken = MyBase.Columns("SonotaRodoshaSaigaiHoshoHoken")
            Me.columnSonotaKaigoHoken = MyBase.Columns("SonotaKaigoHoken")
            Me.columnSonotaJihiShinryo = MyBase.Columns("SonotaJihiShinryo")
            Me.columnSonotaNyuinryoSagaku = MyBase.Columns("SonotaNyuinryoSagaku")
            Me.columnSonotaKenkoShindanJutakuIryo = MyBase.Columns("SonotaKenkoShindanJutakuIryo")
            Me.columnSonotaSonotaIryo = MyBase.Columns("SonotaSonotaIryo")
            Me.columnSonotaJimuToriatsukaiTesuryo = MyBase.Columns("SonotaJimuToriatsukaiTesuryo")
            Me.columnSonotaKanjaShokujidai = MyBase.Columns("SonotaKanjaShokujidai")
            Me.columnSonotaKenkoShindanShomei = MyBase.Columns("SonotaKenkoShindanShomei")
            Me.columnSonotaJutakuGiko = MyBase.Columns("SonotaJutakuGiko")
            Me.columnSonotaShokutaku = MyBase.Columns("SonotaShokutaku")
            Me.columnSonotaRishi = MyBase.Columns("SonotaRishi")
            Me.columnSonotaDenwaShiyoryo = MyBase.Columns("SonotaDenwaShiyoryo")
            Me.columnSonotaSeisanhinHanbai = MyBase.Columns("SonotaSeisanhinHanbai")
            Me.columnSonotaKomokumei1 = MyBase.Columns("SonotaKomokumei1")
            Me.columnSonotaKingaku1 = MyBase.Columns("SonotaKingaku1")
            Me.columnSonotaKomokumei2 = MyBase.Columns("SonotaKomokumei2")
            Me.columnSonotaKingaku2 = MyBase.Columns("SonotaKingaku2")
            Me.columnSonotaFuzuiShunyu = MyBase.Columns("SonotaFuzuiShunyu")
            Me.columnSonotaKei = MyBase.Columns("SonotaKei")
            Me.columnSonotaZigyoShohinHanbai = MyBase.Columns("SonotaZigyoShohinHanbai")
            Me.columnSonotaZigyoBuppinShisanKashitsuke = MyBase.Columns("SonotaZigyoBuppinShisanKashitsuke")
            Me.columnSonotaZigyoKomokumei = MyBase.Columns("SonotaZigyoKomokumei")
            Me.columnSonotaZigyoKingaku = MyBase.Columns("SonotaZigyoKingaku")
            Me.columnSonotaZigyoKei = MyBase.Columns("SonotaZigyoKei")
            Me.columnSoshunyuKingaku = MyBase.Columns("SoshunyuKingaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnSoShotokuKingaku = New Global.System.Data.DataColumn("SoShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoShotokuKingaku)
            Me.columnIryohokengyoShokuKingaku = New Global.System.Data.DataColumn("IryohokengyoShokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIryohokengyoShokuKingaku)
            Me.columnSonotaShotokuKingaku = New Global.System.Data.DataColumn("SonotaShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaShotokuKingaku)
            Me.columnTochiJoto = New Global.System.Data.DataColumn("TochiJoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTochiJoto)
            Me.columnShakaihokenIryoShunyu = New Global.System.Data.DataColumn("ShakaihokenIryoShunyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihokenIryoShunyu)
            Me.columnIryohokengyoSoShunyu = New Global.System.Data.DataColumn("IryohokengyoSoShunyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIryohokengyoSoShunyu)
            Me.columnShakaihokenShotokuKingaku = New Global.System.Data.DataColumn("ShakaihokenShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihokenShotokuKingaku)
            Me.columnShakaihokenShotokuKingakuKbn = New Global.System.Data.DataColumn("ShakaihokenShotokuKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaihokenShotokuKingakuKbn)
            Me.columnTokiShotokuKingaku = New Global.System.Data.DataColumn("TokiShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShotokuKingaku)
            Me.columnKurikoshikessonTokiKojogaku = New Global.System.Data.DataColumn("KurikoshikessonTokiKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshikessonTokiKojogaku)
            Me.columnKurikoshikessonTokiKojogakuKbn = New Global.System.Data.DataColumn("KurikoshikessonTokiKojogakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshikessonTokiKojogakuKbn)
            Me.columnKazeihyojunShotokukingaku = New Global.System.Data.DataColumn("KazeihyojunShotokukingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeihyojunShotokukingaku)
            Me.columnShakaiHokenKenkoHoken = New Global.System.Data.DataColumn("ShakaiHokenKenkoHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKenkoHoken)
            Me.columnShakaiHokenKokuminKenkoHoken = New Global.System.Data.DataColumn("ShakaiHokenKokuminKenkoHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKokuminKenkoHoken)
            Me.columnShakaiHokenKoreishaIryoKakuho = New Global.System.Data.DataColumn("ShakaiHokenKoreishaIryoKakuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKoreishaIryoKakuho)
            Me.columnShakaiHokenSeninHoken = New Global.System.Data.DataColumn("ShakaiHokenSeninHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenSeninHoken)
            Me.columnShakaiHokenKokkaKomuinKyosaiKumiai = New Global.System.Data.DataColumn("ShakaiHokenKokkaKomuinKyosaiKumiai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKokkaKomuinKyosaiKumiai)
            Me.columnShakaiHokenBoeishoShokuinKyuyo = New Global.System.Data.DataColumn("ShakaiHokenBoeishoShokuinKyuyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenBoeishoShokuinKyuyo)
            Me.columnShakaiHokenChihoKomuinKyosaiKumiai = New Global.System.Data.DataColumn("ShakaiHokenChihoKomuinKyosaiKumiai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenChihoKomuinKyosaiKumiai)
            Me.columnShakaiHokenShigakuKyoshokuinKyosai = New Global.System.Data.DataColumn("ShakaiHokenShigakuKyoshokuinKyosai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenShigakuKyoshokuinKyosai)
            Me.columnShakaiHokenSenshobyoshaTokubetsu = New Global.System.Data.DataColumn("ShakaiHokenSenshobyoshaTokubetsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenSenshobyoshaTokubetsu)
            Me.columnShakaiHokenBoshiHogo = New Global.System.Data.DataColumn("ShakaiHokenBoshiHogo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenBoshiHogo)
            Me.columnShakaiHokenJidoFukushi = New Global.System.Data.DataColumn("ShakaiHokenJidoFukushi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenJidoFukushi)
            Me.columnShakaiHokenGenbakuHibakushaEngo = New Global.System.Data.DataColumn("ShakaiHokenGenbakuHibakushaEngo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenGenbakuHibakushaEngo)
            Me.columnShakaiHokenSeikatsuHogo = New Global.System.Data.DataColumn("ShakaiHokenSeikatsuHogo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenSeikatsuHogo)
            Me.columnShakaiHokenChugokuZanryuJiritsuShien = New Global.System.Data.DataColumn("ShakaiHokenChugokuZanryuJiritsuShien", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenChugokuZanryuJiritsuShien)
            Me.columnShakaiHokenSeishinHoken = New Global.System.Data.DataColumn("ShakaiHokenSeishinHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenSeishinHoken)
            Me.columnShakaiHokenMayakuTorishimari = New Global.System.Data.DataColumn("ShakaiHokenMayakuTorishimari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenMayakuTorishimari)
            Me.columnShakaiHokenKansenYobo = New Global.System.Data.DataColumn("ShakaiHokenKansenYobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKansenYobo)
            Me.columnShakaiHokenShinshinSoshitsu = New Global.System.Data.DataColumn("ShakaiHokenShinshinSoshitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenShinshinSoshitsu)
            Me.columnShakaiHokenKaigoHoken = New Global.System.Data.DataColumn("ShakaiHokenKaigoHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKaigoHoken)
            Me.columnShakaiHokenShogaishaNichijoseikatsu = New Global.System.Data.DataColumn("ShakaiHokenShogaishaNichijoseikatsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenShogaishaNichijoseikatsu)
            Me.columnShakaiHokenNanbyoKanja = New Global.System.Data.DataColumn("ShakaiHokenNanbyoKanja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenNanbyoKanja)
            Me.columnShakaiHokenKomokumei = New Global.System.Data.DataColumn("ShakaiHokenKomokumei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKomokumei)
            Me.columnShakaiHokenKingaku = New Global.System.Data.DataColumn("ShakaiHokenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKingaku)
            Me.columnShakaiHokenKei = New Global.System.Data.DataColumn("ShakaiHokenKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShakaiHokenKei)
            Me.columnSonotaRodoshaSaigaiHoshoHoken = New Global.System.Data.DataColumn("SonotaRodoshaSaigaiHoshoHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaRodoshaSaigaiHoshoHoken)
            Me.columnSonotaKaigoHoken = New Global.System.Data.DataColumn("SonotaKaigoHoken", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKaigoHoken)
            Me.columnSonotaJihiShinryo = New Global.System.Data.DataColumn("SonotaJihiShinryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaJihiShinryo)
            Me.columnSonotaNyuinryoSagaku = New Global.System.Data.DataColumn("SonotaNyuinryoSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaNyuinryoSagaku)
            Me.columnSonotaKenkoShindanJutakuIryo = New Global.System.Data.DataColumn("SonotaKenkoShindanJutakuIryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKenkoShindanJutakuIryo)
            Me.columnSonotaSonotaIryo = New Global.System.Data.DataColumn("SonotaSonotaIryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaSonotaIryo)
            Me.columnSonotaJimuToriatsukaiTesuryo = New Global.System.Data.DataColumn("SonotaJimuToriatsukaiTesuryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaJimuToriatsukaiTesuryo)
            Me.columnSonotaKanjaShokujidai = New Global.System.Data.DataColumn("SonotaKanjaShokujidai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKanjaShokujidai)
            Me.columnSonotaKenkoShindanShomei = New Global.System.Data.DataColumn("SonotaKenkoShindanShomei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKenkoShindanShomei)
            Me.columnSonotaJutakuGiko = New Global.System.Data.DataColumn("SonotaJutakuGiko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaJutakuGiko)
            Me.columnSonotaShokutaku = New Global.System.Data.DataColumn("SonotaShokutaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaShokutaku)
            Me.columnSonotaRishi = New Global.System.Data.DataColumn("SonotaRishi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaRishi)
            Me.columnSonotaDenwaShiyoryo = New Global.System.Data.DataColumn("SonotaDenwaShiyoryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaDenwaShiyoryo)
            Me.columnSonotaSeisanhinHanbai = New Global.System.Data.DataColumn("SonotaSeisanhinHanbai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaSeisanhinHanbai)
            Me.columnSonotaKomokumei1 = New Global.System.Data.DataColumn("SonotaKomokumei1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKomokumei1)
            Me.columnSonotaKingaku1 = New Global.System.Data.DataColumn("SonotaKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKingaku1)
            Me.columnSonotaKomokumei2 = New Global.System.Data.DataColumn("SonotaKomokumei2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKomokumei2)
            Me.columnSonotaKingaku2 = New Global.System.Data.DataColumn("SonotaKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKingaku2)
            Me.columnSonotaFuzuiShunyu = New Global.System.Data.DataColumn("SonotaFuzuiShunyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaFuzuiShunyu)
            Me.columnSonotaKei = New Global.System.Data.DataColumn("SonotaKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKei)
            Me.columnSonotaZigyoShohinHanbai = New Global.System.Data.DataColumn("SonotaZigyoShohinHanbai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaZigyoShohinHanbai)
            Me.columnSonotaZigyoBuppinShisanKashitsuke = New Global.System.Data.DataColumn("SonotaZigyoBuppinShisanKashitsuke", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaZigyoBuppinShisanKashitsuke)
            Me.columnSonotaZigyoKomokumei = New Global.System.Data.DataColumn("SonotaZigyoKomokumei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaZigyoKomokumei)
            Me.columnSonotaZigyoKingaku = New Global.System.Data.DataColumn("SonotaZigyoKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaZigyoKingaku)
            Me.columnSonotaZigyoKei = New Global.System.Data.DataColumn("SonotaZigyoKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaZigyoKei)
            Me.columnSoshunyuKingaku = New Global.System.Data.DataColumn("SoshunyuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoshunyuKingaku)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsIryoHojinKeisanshoRow() As M_HtsIryoHojinKeisanshoRow
            Return CType(Me.NewRow,M_HtsIryoHojinKeisanshoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsIryoHojinKeisanshoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsIryoHojinKeisanshoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsIryoHojinKeisanshoRowChanged(Me, New M_HtsIryoHojinKeisanshoRowChangeEvent(CType(e.Row,M_HtsIryoHojinKeisanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsIryoHojinKeisanshoRowChanging(Me, New M_HtsIryoHojinKeisanshoRowChangeEvent(CType(e.Row,M_HtsIryoHojinKeisanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsIryoHojinKeisanshoRowDeleted(Me, New M_HtsIryoHojinKeisanshoRowChangeEvent(CType(e.Row,M_HtsIryoHojinKeisanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsIryoHojinKeisanshoRowDeleting(Me, New M_HtsIryoHojinKeisanshoRowChangeEvent(CType(e.Row,M_HtsIryoHojinKeisanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsIryoHojinKeisanshoRow(ByVal row As M_HtsIryoHojinKeisanshoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB01Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShotokuGaku As Global.System.Data.DataColumn
        
        Private columnHojinZei As Global.System.Data.DataColumn
        
        Private columnHojinZeiSpecialKojo As Global.System.Data.DataColumn
        
        Private columnHojinZeiSpecialKojoKbn As Global.System.Data.DataColumn
        
        Private columnKazeiTochiRiekiGaku As Global.System.Data.DataColumn
        
        Private columnKazeiTochiRiekiZei As Global.System.Data.DataColumn
        
        Private columnKazeiRyuhoGaku As Global.System.Data.DataColumn
        
        Private columnKazeiRyuhoZei As Global.System.Data.DataColumn
        
        Private columnHojinZeiTotalSoto As Global.System.Data.DataColumn
        
        Private columnHojinZeiTotal As Global.System.Data.DataColumn
        
        Private columnForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnKasoKeiriKojoZei As Global.System.Data.DataColumn
        
        Private columnKojoZei As Global.System.Data.DataColumn
        
        Private columnSashihikiShotokuZei As Global.System.Data.DataColumn
        
        Private columnChukanHojinZei As Global.System.Data.DataColumn
        
        Private columnKakuteiHojinZei As Global.System.Data.DataColumn
        
        Private columnShotokuZei As Global.System.Data.DataColumn
        
        Private columnForeignZei As Global.System.Data.DataColumn
        
        Private columnForeignZeiKbn As Global.System.Data.DataColumn
        
        Private columnShotokuZeiTotal As Global.System.Data.DataColumn
        
        Private columnShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnShotokuNonKojoGaku As Global.System.Data.DataColumn
        
        Private columnTochiJotoZei32 As Global.System.Data.DataColumn
        
        Private columnTochiJotoZei322 As Global.System.Data.DataColumn
        
        Private columnTochiJotoZei33 As Global.System.Data.DataColumn
        
        Private columnShotokuZeiKampuGaku As Global.System.Data.DataColumn
        
        Private columnShotokuZeiKampuGakuKbn As Global.System.Data.DataColumn
        
        Private columnChukanNofuGaku As Global.System.Data.DataColumn
        
        Private columnKampuSeikyuZeiSoto As Global.System.Data.DataColumn
        
        Private columnKampuSeikyuZeiSotoKbn As Global.System.Data.DataColumn
        
        Private columnKampuSeikyuZei As Global.System.Data.DataColumn
        
        Private columnKampuTotalSoto As Global.System.Data.DataColumn
        
        Private columnKampuTotal As Global.System.Data.DataColumn
        
        Private columnShuseiNofuZeiTenkiSoto As Global.System.Data.DataColumn
        
        Private columnShuseiNofuZeiTenki As Global.System.Data.DataColumn
        
        Private columnKessonTokiKojoGaku As Global.System.Data.DataColumn
        
        Private columnYokukiKurikoshiKesson As Global.System.Data.DataColumn
        
        Private columnYokukiKurikoshiKessonKbn As Global.System.Data.DataColumn
        
        Private columnChihoKijunHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoKijunHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnChihoKijunRyuhoHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoKazeiHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoChihoHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoRyuhoHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoShotokuHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnChihoForeignZei As Global.System.Data.DataColumn
        
        Private columnChihoForeignZeiKbn As Global.System.Data.DataColumn
        
        Private columnChihoKasoKeiriKojoZei As Global.System.Data.DataColumn
        
        Private columnChihoSashihikiHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoChukanHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoChukanHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnChihoKakuteiHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoForeignZeiKampuZei As Global.System.Data.DataColumn
        
        Private columnChihoChukanNofuGaku As Global.System.Data.DataColumn
        
        Private columnChihoKampuZeiSoto As Global.System.Data.DataColumn
        
        Private columnChihoKampuZeiSotoKbn As Global.System.Data.DataColumn
        
        Private columnChihoKampuZeiSotoZenkiLimit As Global.System.Data.DataColumn
        
        Private columnChihoKampuZeiSotoZenzenkiLimit As Global.System.Data.DataColumn
        
        Private columnChihoKampuZei As Global.System.Data.DataColumn
        
        Private columnChihoShuseiNofuZeiTenki As Global.System.Data.DataColumn
        
        Private columnChushoUnderGaku As Global.System.Data.DataColumn
        
        Private columnTokureiOverBillion As Global.System.Data.DataColumn
        
        Private columnOtherShotokuGaku As Global.System.Data.DataColumn
        
        Private columnChushoUnderRate As Global.System.Data.DataColumn
        
        Private columnChushoUnderRateKbn As Global.System.Data.DataColumn
        
        Private columnChushoUnderPercentGaku As Global.System.Data.DataColumn
        
        Private columnTokureiOverBillionRate As Global.System.Data.DataColumn
        
        Private columnTokureiOverBillionRateKbn As Global.System.Data.DataColumn
        
        Private columnTokureiOverBillionGaku As Global.System.Data.DataColumn
        
        Private columnOtherShotokuRate As Global.System.Data.DataColumn
        
        Private columnOtherShotokuRateKbn As Global.System.Data.DataColumn
        
        Private columnOtherHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoShotokuHojinZeiJiyo As Global.System.Data.DataColumn
        
        Private columnChihoRyuhoHojinZeiJiyo As Global.System.Data.DataColumn
        
        Private columnChihoShotokuHojinRateJiyo As Global.System.Data.DataColumn
        
        Private columnChihoShotokuHojinRateJiyoKbn As Global.System.Data.DataColumn
        
        Private columnChihoShotokuHojinSotogakuJiyo As Global.System.Data.DataColumn
        
        Private columnChihoRyuhoHojinRateJiyo As Global.System.Data.DataColumn
        
        Private columnChihoRyuhoHojinRateJiyoKbn As Global.System.Data.DataColumn
        
        Private columnChihoRyuhoHojinSotogakuJiyo As Global.System.Data.DataColumn
        
        Private columnShuseiHojinZei As Global.System.Data.DataColumn
        
        Private columnShuseiKampuGakuSoto As Global.System.Data.DataColumn
        
        Private columnShuseiKampuGaku As Global.System.Data.DataColumn
        
        Private columnShuseiNofuZeiSoto As Global.System.Data.DataColumn
        
        Private columnShuseiNofuZei As Global.System.Data.DataColumn
        
        Private columnShuseiNofuZeiKbn As Global.System.Data.DataColumn
        
        Private columnChihoShuseiKakuteiHojinZeiJiyo As Global.System.Data.DataColumn
        
        Private columnChihoShuseiChukanKampuJiyo As Global.System.Data.DataColumn
        
        Private columnChihoShuseiKampuJiyo As Global.System.Data.DataColumn
        
        Private columnChihoShuseiNofuZeiJiyo As Global.System.Data.DataColumn
        
        Private columnChihoShuseiNofuZeiJiyoKbn As Global.System.Data.DataColumn
        
        Private columnChihoGaikokuZeiGaku As Global.System.Data.DataColumn
        
        Private columnChihoGaikokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnChihoKojoRemainderKingaku As Global.System.Data.DataColumn
        
        Private columnJoyoRiekiHaito As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB01Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShotokuGaku As Decimal,  _
                    ByVal HojinZei As Decimal,  _
                    ByVal HojinZeiSpecialKojo As Decimal,  _
                    ByVal HojinZeiSpecialKojoKbn As Boolean,  _
                    ByVal KazeiTochiRiekiGaku As Decimal,  _
                    ByVal KazeiTochiRiekiZei As Decimal,  _
                    ByVal KazeiRyuhoGaku As Decimal,  _
                    ByVal KazeiRyuhoZei As Decimal,  _
                    ByVal HojinZeiTotalSoto As Decimal,  _
                    ByVal HojinZeiTotal As Decimal,  _
                    ByVal ForeignShotokuKojoGaku As Decimal,  _
                    ByVal KasoKeiriKojoZei As Decimal,  _
                    ByVal KojoZei As Decimal,  _
                    ByVal SashihikiShotokuZei As Decimal,  _
                    ByVal ChukanHojinZei As Decimal,  _
                    ByVal KakuteiHojinZei As Decimal,  _
                    ByVal ShotokuZei As Decimal,  _
                    ByVal ForeignZei As Decimal,  _
                    ByVal ForeignZeiKbn As Boolean,  _
                    ByVal ShotokuZeiTotal As Decimal,  _
                    ByVal ShotokuKojoGaku As Decimal,  _
                    ByVal ShotokuNonKojoGaku As Decimal,  _
                    ByVal TochiJotoZei32 As Decimal,  _
                    ByVal TochiJotoZei322 As Decimal,  _
                    ByVal TochiJotoZei33 As Decimal,  _
                    ByVal ShotokuZeiKampuGaku As Decimal,  _
                    ByVal ShotokuZeiKampuGakuKbn As Boolean,  _
                    ByVal ChukanNofuGaku As Decimal,  _
                    ByVal KampuSeikyuZeiSoto As Decimal,  _
                    ByVal KampuSeikyuZeiSotoKbn As Boolean,  _
                    ByVal KampuSeikyuZei As Decimal,  _
                    ByVal KampuTotalSoto As Decimal,  _
                    ByVal KampuTotal As Decimal,  _
                    ByVal ShuseiNofuZeiTenkiSoto As Decimal,  _
                    ByVal ShuseiNofuZeiTenki As Decimal,  _
                    ByVal KessonTokiKojoGaku As Decimal,  _
                    ByVal YokukiKurikoshiKesson As Decimal,  _
                    ByVal YokukiKurikoshiKessonKbn As Boolean,  _
                    ByVal ChihoKijunHojinZei As Decimal,  _
                    ByVal ChihoKijunHojinZeiKbn As Boolean,  _
                    ByVal ChihoKijunRyuhoHojinZei As Decimal,  _
                    ByVal ChihoKazeiHojinZei As Decimal,  _
                    ByVal ChihoChihoHojinZei As Decimal,  _
                    ByVal ChihoRyuhoHojinZei As Decimal,  _
                    ByVal ChihoShotokuHojinZei As Decimal,  _
                    ByVal ChihoForeignShotokuKojoGaku As Decimal,  _
                    ByVal ChihoForeignZei As Decimal,  _
                    ByVal ChihoForeignZeiKbn As Boolean,  _
                    ByVal ChihoKasoKeiriKojoZei As Decimal,  _
                    ByVal ChihoSashihikiHojinZei As Decimal,  _
                    ByVal ChihoChukanHojinZei As Decimal,  _
                    ByVal ChihoChukanHojinZeiKbn As Boolean,  _
                    ByVal ChihoKakuteiHojinZei As Decimal,  _
                    ByVal ChihoForeignZeiKampuZei As Decimal,  _
                    ByVal ChihoChukanNofuGaku As Decimal,  _
                    ByVal ChihoKampuZeiSoto As Decimal,  _
                    ByVal ChihoKampuZeiSotoKbn As Boolean,  _
                    ByVal ChihoKampuZeiSotoZenkiLimit As Decimal,  _
                    ByVal ChihoKampuZeiSotoZenzenkiLimit As Decimal,  _
                    ByVal ChihoKampuZei As Decimal,  _
                    ByVal ChihoShuseiNofuZeiTenki As Decimal,  _
                    ByVal ChushoUnderGaku As Decimal,  _
                    ByVal TokureiOverBillion As Decimal,  _
                    ByVal OtherShotokuGaku As Decimal,  _
                    ByVal ChushoUnderRate As Decimal,  _
                    ByVal ChushoUnderRateKbn As Boolean,  _
                    ByVal ChushoUnderPercentGaku As Decimal,  _
                    ByVal TokureiOverBillionRate As Decimal,  _
                    ByVal TokureiOverBillionRateKbn As Boolean,  _
                    ByVal TokureiOverBillionGaku As Decimal,  _
                    ByVal OtherShotokuRate As Decimal,  _
                    ByVal OtherShotokuRateKbn As Boolean,  _
                    ByVal OtherHojinZei As Decimal,  _
                    ByVal ChihoShotokuHojinZeiJiyo As Decimal,  _
                    ByVal ChihoRyuhoHojinZeiJiyo As Decimal,  _
                    ByVal ChihoShotokuHojinRateJiyo As Decimal,  _
                    ByVal ChihoShotokuHojinRateJiyoKbn As Boolean,  _
                    ByVal ChihoShotokuHojinSotogakuJiyo As Decimal,  _
                    ByVal ChihoRyuhoHojinRateJiyo As Decimal,  _
                    ByVal ChihoRyuhoHojinRateJiyoKbn As Boolean,  _
                    ByVal ChihoRyuhoHojinSotogakuJiyo As Decimal,  _
                    ByVal ShuseiHojinZei As Decimal,  _
                    ByVal ShuseiKampuGakuSoto As Decimal,  _
                    ByVal ShuseiKampuGaku As Decimal,  _
                    ByVal ShuseiNofuZeiSoto As Decimal,  _
                    ByVal ShuseiNofuZei As Decimal,  _
                    ByVal ShuseiNofuZeiKbn As Boolean,  _
                    ByVal ChihoShuseiKakuteiHojinZeiJiyo As Decimal,  _
                    ByVal ChihoShuseiChukanKampuJiyo As Decimal,  _
                    ByVal ChihoShuseiKampuJiyo As Decimal,  _
                    ByVal ChihoShuseiNofuZeiJiyo As Decimal,  _
                    ByVal ChihoShuseiNofuZeiJiyoKbn As Boolean,  _
                    ByVal ChihoGaikokuZeiGaku As Decimal,  _
                    ByVal ChihoGaikokuKojoGaku As Decimal,  _
                    ByVal ChihoKojoRemainderKingaku As Decimal,  _
                    ByVal JoyoRiekiHaito As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB01Row
            Dim rowM_HtsB01Row As M_HtsB01Row = CType(Me.NewRow,M_HtsB01Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShotokuGaku, HojinZei, HojinZeiSpecialKojo, HojinZeiSpecialKojoKbn, KazeiTochiRiekiGaku, KazeiTochiRiekiZei, KazeiRyuhoGaku, KazeiRyuhoZei, HojinZeiTotalSoto, HojinZeiTotal, ForeignShotokuKojoGaku, KasoKeiriKojoZei, KojoZei, SashihikiShotokuZei, ChukanHojinZei, KakuteiHojinZei, ShotokuZei, ForeignZei, ForeignZeiKbn, ShotokuZeiTotal, ShotokuKojoGaku, ShotokuNonKojoGaku, TochiJotoZei32, TochiJotoZei322, TochiJotoZei33, ShotokuZeiKampuGaku, ShotokuZeiKampuGakuKbn, ChukanNofuGaku, KampuSeikyuZeiSoto, KampuSeikyuZeiSotoKbn, KampuSeikyuZei, KampuTotalSoto, KampuTotal, ShuseiNofuZeiTenkiSoto, ShuseiNofuZeiTenki, KessonTokiKojoGaku, YokukiKurikoshiKesson, YokukiKurikoshiKessonKbn, ChihoKijunHojinZei, ChihoKijunHojinZeiKbn, ChihoKijunRyuhoHojinZei, ChihoKazeiHojinZei, ChihoChihoHojinZei, ChihoRyuhoHojinZei, ChihoShotokuHojinZei, ChihoForeignShotokuKojoGaku, ChihoForeignZei, ChihoForeignZeiKbn, ChihoKasoKeiriKojoZei, ChihoSashihikiHojinZei, ChihoChukanHojinZei, ChihoChukanHojinZeiKbn, ChihoKakuteiHojinZei, ChihoForeignZeiKampuZei, ChihoChukanNofuGaku, ChihoKampuZeiSoto, ChihoKampuZeiSotoKbn, ChihoKampuZeiSotoZenkiLimit, ChihoKampuZeiSotoZenzenkiLimit, ChihoKampuZei, ChihoShuseiNofuZeiTenki, ChushoUnderGaku, TokureiOverBillion, OtherShotokuGaku, ChushoUnderRate, ChushoUnderRateKbn, ChushoUnderPercentGaku, TokureiOverBillionRate, TokureiOverBillionRateKbn, TokureiOverBillionGaku, OtherShotokuRate, OtherShotokuRateKbn, OtherHojinZei, ChihoShotokuHojinZeiJiyo, ChihoRyuhoHojinZeiJiyo, ChihoShotokuHojinRateJiyo, ChihoShotokuHojinRateJiyoKbn, ChihoShotokuHojinSotogakuJiyo, ChihoRyuhoHojinRateJiyo, ChihoRyuhoHojinRateJiyoKbn, ChihoRyuhoHojinSotogakuJiyo, ShuseiHojinZei, ShuseiKampuGakuSoto, ShuseiKampuGaku, ShuseiNofuZeiSoto, ShuseiNofuZei, ShuseiNofuZeiKbn, ChihoShuseiKakuteiHojinZeiJiyo, ChihoShuseiChukanKampuJiyo, ChihoShuseiKampuJiyo, ChihoShuseiNofuZeiJiyo, ChihoShuseiNofuZeiJiyoKbn, ChihoGaikokuZeiGaku, ChihoGaikokuKojoGaku, ChihoKojoRemainderKingaku, JoyoRiekiHaito, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB01Row)
            Return rowM_HtsB01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB01DataTable = CType(MyBase.Clone,M_HtsB01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShotokuGaku = MyBase.Columns("ShotokuGaku")
            Me.columnHojinZei = MyBase.Columns("HojinZei")
            Me.columnHojinZeiSpecialKojo = MyBase.Columns("HojinZeiSpecialKojo")
            Me.columnHojinZeiSpecialKojoKbn = MyBase.Columns("HojinZeiSpecialKojoKbn")
            Me.columnKazeiTochiRiekiGaku = MyBase.Columns("KazeiTochiRiekiGaku")
            Me.columnKazeiTochiRiekiZei = MyBase.Columns("KazeiTochiRiekiZei")
            Me.columnKazeiRyuhoGaku = MyBase.Columns("KazeiRyuhoGaku")
            Me.columnKazeiRyuhoZei = MyBase.Columns("KazeiRyuhoZei")
            Me.columnHojinZeiTotalSoto = MyBase.Columns("HojinZeiTotalSoto")
            Me.columnHojinZeiTotal = MyBase.Columns("HojinZeiTotal")
            Me.columnForeignShotokuKojoGaku = MyBase.Columns("ForeignShotokuKojoGaku")
            Me.columnKasoKeiriKojoZei = MyBase.Columns("KasoKeiriKojoZei")
            Me.columnKojoZei = MyBase.Columns("KojoZei")
            Me.columnSashihikiShotokuZei = MyBase.Columns("SashihikiShotokuZei")
            Me.columnChukanHojinZei = MyBase.Columns("ChukanHojinZei")
            Me.columnKakuteiHojinZei = MyBase.Columns("KakuteiHojinZei")
            Me.columnShotokuZei = MyBase.Columns("ShotokuZei")
            Me.columnForeignZei = MyBase.Columns("ForeignZei")
            Me.columnForeignZeiKbn = MyBase.Columns("ForeignZeiKbn")
            Me.columnShotokuZeiTotal = MyBase.Columns("ShotokuZeiTotal")
            Me.columnShotokuKojoGaku = MyBase.Columns("ShotokuKojoGaku")
            Me.columnShotokuNonKojoGaku = MyBase.Columns("ShotokuNonKojoGaku")
            Me.columnTochiJotoZei32 = MyBase.Columns("TochiJotoZei32")
            Me.columnTochiJotoZei322 = MyBase.Columns("TochiJotoZei322")
            Me.columnTochiJotoZei33 = MyBase.Columns("TochiJotoZei33")
            Me.columnShotokuZeiKampuGaku = MyBase.Columns("ShotokuZeiKampuGaku")
            Me.columnShotokuZeiKampuGakuKbn = MyBase.Columns("ShotokuZeiKampuGakuKbn")
            Me.columnChukanNofuGaku = MyBase.Columns("ChukanNofuGaku")
            Me.columnKampuSeikyuZeiSoto = MyBase.Columns("KampuSeikyuZeiSoto")
            Me.columnKampuSeikyuZeiSotoKbn = MyBase.Columns("KampuSeikyuZeiSotoKbn")
            Me.columnKampuSeikyuZei = MyBase.Columns("KampuSeikyuZei")
            Me.columnKampuTotalSoto = MyBase.Columns("KampuTotalSoto")
            Me.columnKampuTotal = MyBase.Columns("KampuTotal")
            Me.columnShuseiNofuZeiTenkiSoto = MyBase.Columns("ShuseiNofuZeiTenkiSoto")
            Me.columnShuseiNofuZeiTenki = MyBase.Columns("ShuseiNofuZeiTenki")
            Me.columnKessonTokiKojoGaku = MyBase.Columns("KessonTokiKojoGaku")
            Me.columnYokukiKurikoshiKesson = MyBase.Columns("YokukiKurikoshiKesson")
            Me.columnYokukiKurikoshiKessonKbn = MyBase.Columns("YokukiKurikoshiKessonKbn")
            Me.columnChihoKijunHojinZei = MyBase.Columns("ChihoKijunHojinZei")
            Me.columnChihoKijunHojinZeiKbn = MyBase.Columns("ChihoKijunHojinZeiKbn")
            Me.columnChihoKijunRyuhoHojinZei = MyBase.Columns("ChihoKijunRyuhoHojinZei")
            Me.columnChihoKazeiHojinZei = MyBase.Columns("ChihoKazeiHojinZei")
            Me.columnChihoChihoHojinZei = MyBase.Columns("ChihoChihoHojinZei")
            Me.columnChihoRyuhoHojinZei = MyBase.Columns("ChihoRyuhoHojinZei")
            Me.columnChihoShotokuHojinZei = MyBase.Columns("ChihoShotokuHojinZei")
            Me.columnChihoForeignShotokuKojoGaku = MyBase.Columns("ChihoForeignShotokuKojoGaku")
            Me.columnChihoForeignZei = MyBase.Columns("ChihoForeignZei")
            Me.columnChihoForeignZeiKbn = MyBase.Columns("ChihoForeignZeiKbn")
            Me.columnChihoKasoKeiriKojoZei = MyBase.Columns("ChihoKasoKeiriKojoZei")
            Me.columnChihoSashihikiHojinZei = MyBase.Columns("ChihoSashihikiHojinZei")
            Me.columnChihoChukanHojinZei = MyBase.Columns("ChihoChukanHojinZei")
            Me.columnChihoChukanHojinZeiKbn = MyBase.Columns("ChihoChukanHojinZeiKbn")
            Me.columnChihoKakuteiHojinZei = MyBase.Columns("ChihoKakuteiHojinZei")
            Me.columnChihoForeignZeiKampuZei = MyBase.Columns("ChihoForeignZeiKampuZei")
            Me.columnChihoChukanNofuGaku = MyBase.Columns("ChihoChukanNofuGaku")
            Me.columnChihoKampuZeiSoto = MyBase.Columns("ChihoKampuZeiSoto")
            Me.columnChihoKampuZeiSotoKbn = MyBase.Columns("ChihoKampuZeiSotoKbn")
            Me.columnChihoKampuZeiSotoZenkiLimit = MyBase.Columns("ChihoKampuZeiSotoZenkiLimit")
            Me.columnChihoKampuZeiSotoZenzenkiLimit = MyBase.Columns("ChihoKampuZeiSotoZenzenkiLimit")
            Me.columnChihoKampuZei = MyBase.Columns("ChihoKampuZei")
            Me.columnChihoShuseiNofuZeiTenki = MyBase.Columns("ChihoShuseiNofuZeiTenki")
            Me.columnChushoUnderGaku = MyBase.Columns("ChushoUnderGaku")
            Me.columnTokureiOverBillion = MyBase.Columns("TokureiOverBillion")
            Me.columnOtherShotokuGaku = MyBase.Columns("OtherShotokuGaku")
            Me.columnChushoUnderRate = MyBase.Columns("ChushoUnderRate")
            Me.columnChushoUnderRateKbn = MyBase.Columns("ChushoUnderRateKbn")
            Me.columnChushoUnderPercentGaku = MyBase.Columns("ChushoUnderPercentGaku")
            Me.columnTokureiOverBillionRate = MyBase.Columns("TokureiOverBillionRate")
            Me.columnTokureiOverBillionRateKbn = MyBase.Columns("TokureiOverBillionRateKbn")
            Me.columnTokureiOverBillionGaku = MyBase.Columns("TokureiOverBillionGaku")
            Me.columnOtherShotokuRate = MyBase.Columns("OtherShotokuRate")
            Me.columnOtherShotokuRateKbn = MyBase.Columns("OtherShotokuRateKbn")
            Me.columnOtherHojinZei = MyBase.Columns("OtherHojinZei")
            Me.columnChihoShotokuHojinZeiJiyo = MyBase.Columns("ChihoShotokuHojinZeiJiyo")
            Me.columnChihoRyuhoHojinZeiJiyo = MyBase.Columns("ChihoRyuhoHojinZeiJiyo")
            Me.columnChihoShotokuHojinRateJiyo = MyBase.Columns("ChihoShotokuHojinRateJiyo")
            Me.columnChihoShotokuHojinRateJiyoKbn = MyBase.Columns("ChihoShotokuHojinRateJiyoKbn")
            Me.columnChihoShotokuHojinSotogakuJiyo = MyBase.Columns("ChihoShotokuHojinSotogakuJiyo")
            Me.columnChihoRyuhoHojinRateJiyo = MyBase.Columns("ChihoRyuhoHojinRateJiyo")
            Me.columnChihoRyuhoHojinRateJiyoKbn = MyBase.Columns("ChihoRyuhoHojinRateJiyoKbn")
            Me.columnChihoRyuhoHojinSotogakuJiyo = MyBase.Columns("ChihoRyuhoHojinSotogakuJiyo")
            Me.columnShuseiHojinZei = MyBase.Columns("ShuseiHojinZei")
            Me.columnShuseiKampuGakuSoto = MyBase.Columns("ShuseiKampuGakuSoto")
            Me.columnShuseiKampuGaku = MyBase.Columns("ShuseiKampuGaku")
            Me.columnShuseiNofuZeiSoto = MyBase.Columns("ShuseiNofuZeiSoto")
            Me.columnShuseiNofuZei = MyBase.Columns("ShuseiNofuZei")
            Me.columnShuseiNofuZeiKbn = MyBase.Columns("ShuseiNofuZeiKbn")
            Me.columnChihoShuseiKakuteiHojinZeiJiyo = MyBase.Columns("ChihoShuseiKakuteiHojinZeiJiyo")
            Me.columnChihoShuseiChukanKampuJiyo = MyBase.Columns("ChihoShuseiChukanKampuJiyo")
            Me.columnChihoShuseiKampuJiyo = MyBase.Columns("ChihoShuseiKampuJiyo")
            Me.columnChihoShuseiNofuZeiJiyo = MyBase.Columns("ChihoShuseiNofuZeiJiyo")
            Me.columnChihoShuseiNofuZeiJiyoKbn = MyBase.Columns("ChihoShuseiNofuZeiJiyoKbn")
            Me.columnChihoGaikokuZeiGaku = MyBase.Columns("ChihoGaikokuZeiGaku")
            Me.columnChihoGaikokuKojoGaku = MyBase.Columns("ChihoGaikokuKojoGaku")
            Me.columnChihoKojoRemainderKingaku = MyBase.Columns("ChihoKojoRemainderKingaku")
            Me.columnJoyoRiekiHaito = MyBase.Columns("JoyoRiekiHaito")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

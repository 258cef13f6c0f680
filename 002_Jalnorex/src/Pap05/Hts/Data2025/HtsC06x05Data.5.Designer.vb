Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05RowChanging As M_HtsC06x05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05RowChanged As M_HtsC06x05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05RowDeleting As M_HtsC06x05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05RowDeleted As M_HtsC06x05RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06x05Row(ByVal row As M_HtsC06x05Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06x05Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoYoshikiKbn As String,  _
                    ByVal IryoHojinShotokuKeisanSakuseiKbn As Boolean,  _
                    ByVal ShotokuGaku As Decimal,  _
                    ByVal ShotokuGakuKbn As Boolean,  _
                    ByVal KasanShotokuZeigaku As Decimal,  _
                    ByVal KasanBumpaiChoseiForeignGaku As Decimal,  _
                    ByVal KasanReserveKuriireGaku As Decimal,  _
                    ByVal KasanForeignZeigaku As Decimal,  _
                    ByVal KasanItenShisanJotoRiekiGaku As Decimal,  _
                    ByVal KasanSubTotal As Decimal,  _
                    ByVal KasanSubTotalKbn As Boolean,  _
                    ByVal GenzanReserveReinyuGaku As Decimal,  _
                    ByVal GenzanJigyoShotokuGaiForeignZeigaku As Decimal,  _
                    ByVal GenzanJigyoShotokuForeignZeigaku As Decimal,  _
                    ByVal GenzanTokuteiHojinHaitoGaku As Decimal,  _
                    ByVal GenzanTokuteiShintakuBumpaiGaku As Decimal,  _
                    ByVal GenzanItenShisanJotoSonshitsuGaku As Decimal,  _
                    ByVal GenzanSubTotal As Decimal,  _
                    ByVal GenzanSubTotalKbn As Boolean,  _
                    ByVal KariTotal As Decimal,  _
                    ByVal KariTotalKbn As Boolean,  _
                    ByVal ForeignKizokuShotoku As Decimal,  _
                    ByVal ForeignKizokuShotokuKbn As Boolean,  _
                    ByVal ReKariTotal As Decimal,  _
                    ByVal ReKariTotalKbn As Boolean,  _
                    ByVal HikazeiRingyoShotokuGaku As Decimal,  _
                    ByVal HikazeiSaikutsuShotokuGaku As Decimal,  _
                    ByVal HikazeiSaikutsuShotokuGakuKbn As Boolean,  _
                    ByVal HikazeiIryoShotokuGaku As Decimal,  _
                    ByVal HikazeiIryoShotokuGakuKbn As Boolean,  _
                    ByVal HikazeiNogyoShotokuGaku As Decimal,  _
                    ByVal HikazeiSubTotal As Decimal,  _
                    ByVal HikazeiSubTotalKbn As Boolean,  _
                    ByVal SahihikiShotokuTotal As Decimal,  _
                    ByVal SahihikiShotokuTotalKbn As Boolean,  _
                    ByVal SaigaiKessonToukiKojoGaku As Decimal,  _
                    ByVal SaigaiKessonToukiKojoGakuKbn As Boolean,  _
                    ByVal SaimuKessonToukiKojoGaku As Decimal,  _
                    ByVal SaimuKessonToukiKojoGakuKbn As Boolean,  _
                    ByVal ReSahihikiShotokuTotal As Decimal,  _
                    ByVal ReSahihikiShotokuTotalKbn As Boolean,  _
                    ByVal ShinKoshoTankoSpecialKojo As Decimal,  _
                    ByVal NogyoKeieiJumbiKinSonkinsannyu As Decimal,  _
                    ByVal NoyochiAsshukuGakuSonkinsannyu As Decimal,  _
                    ByVal NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu As Decimal,  _
                    ByVal KukoSeibiJumbiKinSonkinsannyu As Decimal,  _
                    ByVal ChubuKukoSeibiJumbiKinSonkinsannyu As Decimal,  _
                    ByVal SaitoshiJumbiKinSonkinsannyu As Decimal,  _
                    ByVal TokubetsuJigyoEkikinsannyu As Decimal,  _
                    ByVal TokubetsuJigyoSonkinsannyu As Decimal,  _
                    ByVal PatentJotoSpecialKojoSogaku As Decimal,  _
                    ByVal ShotokuTotal As Decimal,  _
                    ByVal ShotokuTotalKbn As Boolean,  _
                    ByVal ForeignKimatsuJugyosha As Decimal,  _
                    ByVal ForeignKimatsuSoJugyosha As Decimal,  _
                    ByVal ForeignJigyoShotokuGaku As Decimal,  _
                    ByVal SaikutsuSanteiShotokuGaku As Decimal,  _
                    ByVal SaikutsuSeisanhinShunyuGaku As Decimal,  _
                    ByVal SaikutsuKobutsuGaku As Decimal,  _
                    ByVal SaikutsuJigyoShotokuGaku As Decimal,  _
                    ByVal Biko As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC06x05Row
            Dim rowM_HtsC06x05Row As M_HtsC06x05Row = CType(Me.NewRow,M_HtsC06x05Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, IryoHojinShotokuKeisanSakuseiKbn, ShotokuGaku, ShotokuGakuKbn, KasanShotokuZeigaku, KasanBumpaiChoseiForeignGaku, KasanReserveKuriireGaku, KasanForeignZeigaku, KasanItenShisanJotoRiekiGaku, KasanSubTotal, KasanSubTotalKbn, GenzanReserveReinyuGaku, GenzanJigyoShotokuGaiForeignZeigaku, GenzanJigyoShotokuForeignZeigaku, GenzanTokuteiHojinHaitoGaku, GenzanTokuteiShintakuBumpaiGaku, GenzanItenShisanJotoSonshitsuGaku, GenzanSubTotal, GenzanSubTotalKbn, KariTotal, KariTotalKbn, ForeignKizokuShotoku, ForeignKizokuShotokuKbn, ReKariTotal, ReKariTotalKbn, HikazeiRingyoShotokuGaku, HikazeiSaikutsuShotokuGaku, HikazeiSaikutsuShotokuGakuKbn, HikazeiIryoShotokuGaku, HikazeiIryoShotokuGakuKbn, HikazeiNogyoShotokuGaku, HikazeiSubTotal, HikazeiSubTotalKbn, SahihikiShotokuTotal, SahihikiShotokuTotalKbn, SaigaiKessonToukiKojoGaku, SaigaiKessonToukiKojoGakuKbn, SaimuKessonToukiKojoGaku, SaimuKessonToukiKojoGakuKbn, ReSahihikiShotokuTotal, ReSahihikiShotokuTotalKbn, ShinKoshoTankoSpecialKojo, NogyoKeieiJumbiKinSonkinsannyu, NoyochiAsshukuGakuSonkinsannyu, NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, KukoSeibiJumbiKinSonkinsannyu, ChubuKukoSeibiJumbiKinSonkinsannyu, SaitoshiJumbiKinSonkinsannyu, TokubetsuJigyoEkikinsannyu, TokubetsuJigyoSonkinsannyu, PatentJotoSpecialKojoSogaku, ShotokuTotal, ShotokuTotalKbn, ForeignKimatsuJugyosha, ForeignKimatsuSoJugyosha, ForeignJigyoShotokuGaku, SaikutsuSanteiShotokuGaku, SaikutsuSeisanhinShunyuGaku, SaikutsuKobutsuGaku, SaikutsuJigyoShotokuGaku, Biko, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x05Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x05Row)
            Return rowM_HtsC06x05Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC06x05Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsC06x05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x05DataTable = CType(MyBase.Clone,M_HtsC06x05DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x05DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnIryoHojinShotokuKeisanSakuseiKbn = MyBase.Columns("IryoHojinShotokuKeisanSakuseiKbn")
            Me.columnShotokuGaku = MyBase.Columns("ShotokuGaku")
            Me.columnShotokuGakuKbn = MyBase.Columns("ShotokuGakuKbn")
            Me.columnKasanShotokuZeigaku = MyBase.Columns("KasanShotokuZeigaku")
            Me.columnKasanBumpaiChoseiForeignGaku = MyBase.Columns("KasanBumpaiChoseiForeignGaku")
            Me.columnKasanReserveKuriireGaku = MyBase.Columns("KasanReserveKuriireGaku")
            Me.columnKasanForeignZeigaku = MyBase.Columns("KasanForeignZeigaku")
            Me.columnKasanItenShisanJotoRiekiGaku = MyBase.Columns("KasanItenShisanJotoRiekiGaku")
            Me.columnKasanSubTotal = MyBase.Columns("KasanSubTotal")
            Me.columnKasanSubTotalKbn = MyBase.Columns("KasanSubTotalKbn")
            Me.columnGenzanReserveReinyuGaku = MyBase.Columns("GenzanReserveReinyuGaku")
            Me.columnGenzanJigyoShotokuGaiForeignZeigaku = MyBase.Columns("GenzanJigyoShotokuGaiForeignZeigaku")
            Me.columnGenzanJigyoShotokuForeignZeigaku = MyBase.Columns("GenzanJigyoShotokuForeignZeigaku")
            Me.columnGenzanTokuteiHojinHaitoGaku = MyBase.Columns("GenzanTokuteiHojinHaitoGaku")
            Me.columnGenzanTokuteiShintakuBumpaiGaku = MyBase.Columns("GenzanTokuteiShintakuBumpaiGaku")
            Me.columnGenzanItenShisanJotoSonshitsuGaku = MyBase.Columns("GenzanItenShisanJotoSonshitsuGaku")
            Me.columnGenzanSubTotal = MyBase.Columns("GenzanSubTotal")
            Me.columnGenzanSubTotalKbn = MyBase.Columns("GenzanSubTotalKbn")
            Me.columnKariTotal = MyBase.Columns("KariTotal")
            Me.columnKariTotalKbn = MyBase.Columns("KariTotalKbn")
            Me.columnForeignKizokuShotoku = MyBase.Columns("ForeignKizokuShotoku")
            Me.columnForeignKizokuShotokuKbn = MyBase.Columns("ForeignKizokuShotokuKbn")
            Me.columnReKariTotal = MyBase.Columns("ReKariTotal")
            Me.columnReKariTotalKbn = MyBase.Columns("ReKariTotalKbn")
            Me.columnHikazeiRingyoShotokuGaku = MyBase.Columns("HikazeiRingyoShotokuGaku")
            Me.columnHikazeiSaikutsuShotokuGaku = MyBase.Columns("HikazeiSaikutsuShotokuGaku")
            Me.columnHikazeiSaikutsuShotokuGakuKbn = MyBase.Columns("HikazeiSaikutsuShotokuGakuKbn")
            Me.columnHikazeiIryoShotokuGaku = MyBase.Columns("HikazeiIryoShotokuGaku")
            Me.columnHikazeiIryoShotokuGakuKbn = MyBase.Columns("HikazeiIryoShotokuGakuKbn")
            Me.columnHikazeiNogyoShotokuGaku = MyBase.Columns("HikazeiNogyoShotokuGaku")
            Me.columnHikazeiSubTotal = MyBase.Columns("HikazeiSubTotal")
            Me.columnHikazeiSubTotalKbn = MyBase.Columns("HikazeiSubTotalKbn")
            Me.columnSahihikiShotokuTotal = MyBase.Columns("SahihikiShotokuTotal")
            Me.columnSahihikiShotokuTotalKbn = MyBase.Columns("SahihikiShotokuTotalKbn")
            Me.columnSaigaiKessonToukiKojoGaku = MyBase.Columns("SaigaiKessonToukiKojoGaku")
            Me.columnSaigaiKessonToukiKojoGakuKbn = MyBase.Columns("SaigaiKessonToukiKojoGakuKbn")
            Me.columnSaimuKessonToukiKojoGaku = MyBase.Columns("SaimuKessonToukiKojoGaku")
            Me.columnSaimuKessonToukiKojoGakuKbn = MyBase.Columns("SaimuKessonToukiKojoGakuKbn")
            Me.columnReSahihikiShotokuTotal = MyBase.Columns("ReSahihikiShotokuTotal")
            Me.columnReSahihikiShotokuTotalKbn = MyBase.Columns("ReSahihikiShotokuTotalKbn")
            Me.columnShinKoshoTankoSpecialKojo = MyBase.Columns("ShinKoshoTankoSpecialKojo")
            Me.columnNogyoKeieiJumbiKinSonkinsannyu = MyBase.Columns("NogyoKeieiJumbiKinSonkinsannyu")
            Me.columnNoyochiAsshukuGakuSonkinsannyu = MyBase.Columns("NoyochiAsshukuGakuSonkinsannyu")
            Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu = MyBase.Columns("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")
            Me.columnKukoSeibiJumbiKinSonkinsannyu = MyBase.Columns("KukoSeibiJumbiKinSonkinsannyu")
            Me.columnChubuKukoSeibiJumbiKinSonkinsannyu = MyBase.Columns("ChubuKukoSeibiJumbiKinSonkinsannyu")
            Me.columnSaitoshiJumbiKinSonkinsannyu = MyBase.Columns("SaitoshiJumbiKinSonkinsannyu")
            Me.columnTokubetsuJigyoEkikinsannyu = MyBase.Columns("TokubetsuJigyoEkikinsannyu")
            Me.columnTokubetsuJigyoSonkinsannyu = MyBase.Columns("TokubetsuJigyoSonkinsannyu")
            Me.columnPatentJotoSpecialKojoSogaku = MyBase.Columns("PatentJotoSpecialKojoSogaku")
            Me.columnShotokuTotal = MyBase.Columns("ShotokuTotal")
            Me.columnShotokuTotalKbn = MyBase.Columns("ShotokuTotalKbn")
            Me.columnForeignKimatsuJugyosha = MyBase.Columns("ForeignKimatsuJugyosha")
            Me.columnForeignKimatsuSoJugyosha = MyBase.Columns("ForeignKimatsuSoJugyosha")
            Me.columnForeignJigyoShotokuGaku = MyBase.Columns("ForeignJigyoShotokuGaku")
            Me.columnSaikutsuSanteiShotokuGaku = MyBase.Columns("SaikutsuSanteiShotokuGaku")
            Me.columnSaikutsuSeisanhinShunyuGaku = MyBase.Columns("SaikutsuSeisanhinShunyuGaku")
            Me.columnSaikutsuKobutsuGaku = MyBase.Columns("SaikutsuKobutsuGaku")
            Me.columnSaikutsuJigyoShotokuGaku = MyBase.Columns("SaikutsuJigyoShotokuGaku")
            Me.columnBiko = MyBase.Columns("Biko")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x05Row
            Get
                Return CType(Me.Rows(index),M_HtsC06x05Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SahihikiShotokuTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSahihikiShotokuTotalKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiKessonToukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiKessonToukiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiKessonToukiKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiKessonToukiKojoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaimuKessonToukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaimuKessonToukiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaimuKessonToukiKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaimuKessonToukiKojoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReSahihikiShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReSahihikiShotokuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReSahihikiShotokuTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReSahihikiShotokuTotalKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShinKoshoTankoSpecialKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinKoshoTankoSpecialKojo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKeieiJumbiKinSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKeieiJumbiKinSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoyochiAsshukuGakuSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoyochiAsshukuGakuSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KukoSeibiJumbiKinSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKukoSeibiJumbiKinSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChubuKukoSeibiJumbiKinSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChubuKukoSeibiJumbiKinSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaitoshiJumbiKinSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaitoshiJumbiKinSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokubetsuJigyoEkikinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuJigyoEkikinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokubetsuJigyoSonkinsannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuJigyoSonkinsannyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatentJotoSpecialKojoSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatentJotoSpecialKojoSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuTotalKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKimatsuJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKimatsuSoJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKimatsuSoJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJigyoShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJigyoShotokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikutsuSanteiShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikutsuSanteiShotokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikutsuSeisanhinShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikutsuSeisanhinShunyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikutsuKobutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikutsuKobutsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikutsuJigyoShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikutsuJigyoShotokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
    End Class
    
End Class
End Namespace

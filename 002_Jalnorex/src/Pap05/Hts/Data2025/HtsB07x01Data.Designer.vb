Namespace Pap05.Hts.Data2025
Partial Public Class HtsB07x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB07x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB07x01Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKessonkinSonkinSannyuKbn As Global.System.Data.DataColumn
        
        Private columnKojoMaeShotokuKingaku As Global.System.Data.DataColumn
        
        Private columnKojoMaeShotokuKingakuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKojoGendoGaku As Global.System.Data.DataColumn
        
        Private columnShotokuKojoGendoWariaiKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKojoGendoWariaiKbnUwagakiKbn As Global.System.Data.DataColumn
        
        Private columnMisumiKessonGakuTotal As Global.System.Data.DataColumn
        
        Private columnTokiKojoGakuTotal As Global.System.Data.DataColumn
        
        Private columnYokukiKojoGakuTotal As Global.System.Data.DataColumn
        
        Private columnTokiKessonGaku As Global.System.Data.DataColumn
        
        Private columnTokiSaigaiKojoMisumiKessonGaku As Global.System.Data.DataColumn
        
        Private columnTokiSaigaiKojoMisumiKessonGakuKbn As Global.System.Data.DataColumn
        
        Private columnTokiSaigaiKurimodoshiGaku As Global.System.Data.DataColumn
        
        Private columnTokiSaigaiKurimodoshiGakuKbn As Global.System.Data.DataColumn
        
        Private columnTokiSaigaiYokukiKojoGaku As Global.System.Data.DataColumn
        
        Private columnTokiAoiroKojoMisumiKessonGaku As Global.System.Data.DataColumn
        
        Private columnTokiAoiroKojoMisumiKessonGakuKbn As Global.System.Data.DataColumn
        
        Private columnTokiAoiroKurimodoshiGaku As Global.System.Data.DataColumn
        
        Private columnTokiAoiroKurimodoshiGakuKbn As Global.System.Data.DataColumn
        
        Private columnTokiAoiroYokukiKojoGaku As Global.System.Data.DataColumn
        
        Private columnYokukiKurikoshiSoTotal As Global.System.Data.DataColumn
        
        Private columnSaigaiShuruiName As Global.System.Data.DataColumn
        
        Private columnSaigaiStopDate As Global.System.Data.DataColumn
        
        Private columnTokiKessonTotal As Global.System.Data.DataColumn
        
        Private columnMesshitsuTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnMesshitsuTanaoroshiGakuKbn As Global.System.Data.DataColumn
        
        Private columnMesshitsuKoteiGaku As Global.System.Data.DataColumn
        
        Private columnMesshitsuKoteiGakuKbn As Global.System.Data.DataColumn
        
        Private columnMesshitsuTotal As Global.System.Data.DataColumn
        
        Private columnKaifukuTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnKaifukuTanaoroshiGakuKbn As Global.System.Data.DataColumn
        
        Private columnKaifukuKoteiGaku As Global.System.Data.DataColumn
        
        Private columnKaifukuKoteiGakuKbn As Global.System.Data.DataColumn
        
        Private columnKaifukuTotal As Global.System.Data.DataColumn
        
        Private columnHasseiKakudaiBoshiTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnHasseiKakudaiBoshiTanaoroshiGakuKbn As Global.System.Data.DataColumn
        
        Private columnHasseiKakudaiBoshiKoteiGaku As Global.System.Data.DataColumn
        
        Private columnHasseiKakudaiBoshiKoteiGakuKbn As Global.System.Data.DataColumn
        
        Private columnHasseiKakudaiBoshiTotal As Global.System.Data.DataColumn
        
        Private columnSaigaiSonshitsuSubTotalTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnSaigaiSonshitsuSubTotalKoteiGaku As Global.System.Data.DataColumn
        
        Private columnSaigaiSonshitsuSoTotal As Global.System.Data.DataColumn
        
        Private columnHokenTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnHokenKoteiGaku As Global.System.Data.DataColumn
        
        Private columnHokenTotal As Global.System.Data.DataColumn
        
        Private columnSashihikiTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiKoteiGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiTotal As Global.System.Data.DataColumn
        
        Private columnKampuSaigaiSonshitsuTanaoroshiGaku As Global.System.Data.DataColumn
        
        Private columnKampuSaigaiSonshitsuKoteiGaku As Global.System.Data.DataColumn
        
        Private columnKampuSaigaiSonshitsuTotal As Global.System.Data.DataColumn
        
        Private columnChukanSaigaiSonshitsuKurimodoshiTotal As Global.System.Data.DataColumn
        
        Private columnKurimodoshiSaigaiSonshitsuTotal As Global.System.Data.DataColumn
        
        Private columnKurikoshiKojoSonshitsuTotal As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKakudaiBoshiTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKakudaiBoshiTanaoroshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKakudaiBoshiTanaoroshiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKakudaiBoshiTanaoroshiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKakudaiBoshiKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKakudaiBoshiKoteiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKakudaiBoshiKoteiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKakudaiBoshiKoteiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKakudaiBoshiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKakudaiBoshiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiSonshitsuSubTotalTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiSonshitsuSubTotalTanaoroshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiSonshitsuSubTotalKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiSonshitsuSubTotalKoteiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiSonshitsuSoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiSonshitsuSoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenTanaoroshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenKoteiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTanaoroshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiKoteiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuSaigaiSonshitsuTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSaigaiSonshitsuTanaoroshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuSaigaiSonshitsuKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSaigaiSonshitsuKoteiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuSaigaiSonshitsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSaigaiSonshitsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChukanSaigaiSonshitsuKurimodoshiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanSaigaiSonshitsuKurimodoshiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurimodoshiSaigaiSonshitsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurimodoshiSaigaiSonshitsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurikoshiKojoSonshitsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiKojoSonshitsuTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB07x01Row
            Get
                Return CType(Me.Rows(index),M_HtsB07x01Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01RowChanging As M_HtsB07x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01RowChanged As M_HtsB07x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01RowDeleting As M_HtsB07x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01RowDeleted As M_HtsB07x01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB07x01Row(ByVal row As M_HtsB07x01Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB07x01Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KessonkinSonkinSannyuKbn As String,  _
                    ByVal KojoMaeShotokuKingaku As Decimal,  _
                    ByVal KojoMaeShotokuKingakuKbn As Boolean,  _
                    ByVal ShotokuKojoGendoGaku As Decimal,  _
                    ByVal ShotokuKojoGendoWariaiKbn As String,  _
                    ByVal ShotokuKojoGendoWariaiKbnUwagakiKbn As Boolean,  _
                    ByVal MisumiKessonGakuTotal As Decimal,  _
                    ByVal TokiKojoGakuTotal As Decimal,  _
                    ByVal YokukiKojoGakuTotal As Decimal,  _
                    ByVal TokiKessonGaku As Decimal,  _
                    ByVal TokiSaigaiKojoMisumiKessonGaku As Decimal,  _
                    ByVal TokiSaigaiKojoMisumiKessonGakuKbn As Boolean,  _
                    ByVal TokiSaigaiKurimodoshiGaku As Decimal,  _
                    ByVal TokiSaigaiKurimodoshiGakuKbn As Boolean,  _
                    ByVal TokiSaigaiYokukiKojoGaku As Decimal,  _
                    ByVal TokiAoiroKojoMisumiKessonGaku As Decimal,  _
                    ByVal TokiAoiroKojoMisumiKessonGakuKbn As Boolean,  _
                    ByVal TokiAoiroKurimodoshiGaku As Decimal,  _
                    ByVal TokiAoiroKurimodoshiGakuKbn As Boolean,  _
                    ByVal TokiAoiroYokukiKojoGaku As Decimal,  _
                    ByVal YokukiKurikoshiSoTotal As Decimal,  _
                    ByVal SaigaiShuruiName As String,  _
                    ByVal SaigaiStopDate As Date,  _
                    ByVal TokiKessonTotal As Decimal,  _
                    ByVal MesshitsuTanaoroshiGaku As Decimal,  _
                    ByVal MesshitsuTanaoroshiGakuKbn As Boolean,  _
                    ByVal MesshitsuKoteiGaku As Decimal,  _
                    ByVal MesshitsuKoteiGakuKbn As Boolean,  _
                    ByVal MesshitsuTotal As Decimal,  _
                    ByVal KaifukuTanaoroshiGaku As Decimal,  _
                    ByVal KaifukuTanaoroshiGakuKbn As Boolean,  _
                    ByVal KaifukuKoteiGaku As Decimal,  _
                    ByVal KaifukuKoteiGakuKbn As Boolean,  _
                    ByVal KaifukuTotal As Decimal,  _
                    ByVal HasseiKakudaiBoshiTanaoroshiGaku As Decimal,  _
                    ByVal HasseiKakudaiBoshiTanaoroshiGakuKbn As Boolean,  _
                    ByVal HasseiKakudaiBoshiKoteiGaku As Decimal,  _
                    ByVal HasseiKakudaiBoshiKoteiGakuKbn As Boolean,  _
                    ByVal HasseiKakudaiBoshiTotal As Decimal,  _
                    ByVal SaigaiSonshitsuSubTotalTanaoroshiGaku As Decimal,  _
                    ByVal SaigaiSonshitsuSubTotalKoteiGaku As Decimal,  _
                    ByVal SaigaiSonshitsuSoTotal As Decimal,  _
                    ByVal HokenTanaoroshiGaku As Decimal,  _
                    ByVal HokenKoteiGaku As Decimal,  _
                    ByVal HokenTotal As Decimal,  _
                    ByVal SashihikiTanaoroshiGaku As Decimal,  _
                    ByVal SashihikiKoteiGaku As Decimal,  _
                    ByVal SashihikiTotal As Decimal,  _
                    ByVal KampuSaigaiSonshitsuTanaoroshiGaku As Decimal,  _
                    ByVal KampuSaigaiSonshitsuKoteiGaku As Decimal,  _
                    ByVal KampuSaigaiSonshitsuTotal As Decimal,  _
                    ByVal ChukanSaigaiSonshitsuKurimodoshiTotal As Decimal,  _
                    ByVal KurimodoshiSaigaiSonshitsuTotal As Decimal,  _
                    ByVal KurikoshiKojoSonshitsuTotal As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB07x01Row
            Dim rowM_HtsB07x01Row As M_HtsB07x01Row = CType(Me.NewRow,M_HtsB07x01Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KessonkinSonkinSannyuKbn, KojoMaeShotokuKingaku, KojoMaeShotokuKingakuKbn, ShotokuKojoGendoGaku, ShotokuKojoGendoWariaiKbn, ShotokuKojoGendoWariaiKbnUwagakiKbn, MisumiKessonGakuTotal, TokiKojoGakuTotal, YokukiKojoGakuTotal, TokiKessonGaku, TokiSaigaiKojoMisumiKessonGaku, TokiSaigaiKojoMisumiKessonGakuKbn, TokiSaigaiKurimodoshiGaku, TokiSaigaiKurimodoshiGakuKbn, TokiSaigaiYokukiKojoGaku, TokiAoiroKojoMisumiKessonGaku, TokiAoiroKojoMisumiKessonGakuKbn, TokiAoiroKurimodoshiGaku, TokiAoiroKurimodoshiGakuKbn, TokiAoiroYokukiKojoGaku, YokukiKurikoshiSoTotal, SaigaiShuruiName, SaigaiStopDate, TokiKessonTotal, MesshitsuTanaoroshiGaku, MesshitsuTanaoroshiGakuKbn, MesshitsuKoteiGaku, MesshitsuKoteiGakuKbn, MesshitsuTotal, KaifukuTanaoroshiGaku, KaifukuTanaoroshiGakuKbn, KaifukuKoteiGaku, KaifukuKoteiGakuKbn, KaifukuTotal, HasseiKakudaiBoshiTanaoroshiGaku, HasseiKakudaiBoshiTanaoroshiGakuKbn, HasseiKakudaiBoshiKoteiGaku, HasseiKakudaiBoshiKoteiGakuKbn, HasseiKakudaiBoshiTotal, SaigaiSonshitsuSubTotalTanaoroshiGaku, SaigaiSonshitsuSubTotalKoteiGaku, SaigaiSonshitsuSoTotal, HokenTanaoroshiGaku, HokenKoteiGaku, HokenTotal, SashihikiTanaoroshiGaku, SashihikiKoteiGaku, SashihikiTotal, KampuSaigaiSonshitsuTanaoroshiGaku, KampuSaigaiSonshitsuKoteiGaku, KampuSaigaiSonshitsuTotal, ChukanSaigaiSonshitsuKurimodoshiTotal, KurimodoshiSaigaiSonshitsuTotal, KurikoshiKojoSonshitsuTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB07x01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB07x01Row)
            Return rowM_HtsB07x01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB07x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB07x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB07x01DataTable = CType(MyBase.Clone,M_HtsB07x01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB07x01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKessonkinSonkinSannyuKbn = MyBase.Columns("KessonkinSonkinSannyuKbn")
            Me.columnKojoMaeShotokuKingaku = MyBase.Columns("KojoMaeShotokuKingaku")
            Me.columnKojoMaeShotokuKingakuKbn = MyBase.Columns("KojoMaeShotokuKingakuKbn")
            Me.columnShotokuKojoGendoGaku = MyBase.Columns("ShotokuKojoGendoGaku")
            Me.columnShotokuKojoGendoWariaiKbn = MyBase.Columns("ShotokuKojoGendoWariaiKbn")
            Me.columnShotokuKojoGendoWariaiKbnUwagakiKbn = MyBase.Columns("ShotokuKojoGendoWariaiKbnUwagakiKbn")
            Me.columnMisumiKessonGakuTotal = MyBase.Columns("MisumiKessonGakuTotal")
            Me.columnTokiKojoGakuTotal = MyBase.Columns("TokiKojoGakuTotal")
            Me.columnYokukiKojoGakuTotal = MyBase.Columns("YokukiKojoGakuTotal")
            Me.columnTokiKessonGaku = MyBase.Columns("TokiKessonGaku")
            Me.columnTokiSaigaiKojoMisumiKessonGaku = MyBase.Columns("TokiSaigaiKojoMisumiKessonGaku")
            Me.columnTokiSaigaiKojoMisumiKessonGakuKbn = MyBase.Columns("TokiSaigaiKojoMisumiKessonGakuKbn")
            Me.columnTokiSaigaiKurimodoshiGaku = MyBase.Columns("TokiSaigaiKurimodoshiGaku")
            Me.columnTokiSaigaiKurimodoshiGakuKbn = MyBase.Columns("TokiSaigaiKurimodoshiGakuKbn")
            Me.columnTokiSaigaiYokukiKojoGaku = MyBase.Columns("TokiSaigaiYokukiKojoGaku")
            Me.columnTokiAoiroKojoMisumiKessonGaku = MyBase.Columns("TokiAoiroKojoMisumiKessonGaku")
            Me.columnTokiAoiroKojoMisumiKessonGakuKbn = MyBase.Columns("TokiAoiroKojoMisumiKessonGakuKbn")
            Me.columnTokiAoiroKurimodoshiGaku = MyBase.Columns("TokiAoiroKurimodoshiGaku")
            Me.columnTokiAoiroKurimodoshiGakuKbn = MyBase.Columns("TokiAoiroKurimodoshiGakuKbn")
            Me.columnTokiAoiroYokukiKojoGaku = MyBase.Columns("TokiAoiroYokukiKojoGaku")
            Me.columnYokukiKurikoshiSoTotal = MyBase.Columns("YokukiKurikoshiSoTotal")
            Me.columnSaigaiShuruiName = MyBase.Columns("SaigaiShuruiName")
            Me.columnSaigaiStopDate = MyBase.Columns("SaigaiStopDate")
            Me.columnTokiKessonTotal = MyBase.Columns("TokiKessonTotal")
            Me.columnMesshitsuTanaoroshiGaku = MyBase.Columns("MesshitsuTanaoroshiGaku")
            Me.columnMesshitsuTanaoroshiGakuKbn = MyBase.Columns("MesshitsuTanaoroshiGakuKbn")
            Me.columnMesshitsuKoteiGaku = MyBase.Columns("MesshitsuKoteiGaku")
            Me.columnMesshitsuKoteiGakuKbn = MyBase.Columns("MesshitsuKoteiGakuKbn")
            Me.columnMesshitsuTotal = MyBase.Columns("MesshitsuTotal")
            Me.columnKaifukuTanaoroshiGaku = MyBase.Columns("KaifukuTanaoroshiGaku")
            Me.columnKaifukuTanaoroshiGakuKbn = MyBase.Columns("KaifukuTanaoroshiGakuKbn")
            Me.columnKaifukuKoteiGaku = MyBase.Columns("KaifukuKoteiGaku")
            Me.columnKaifukuKoteiGakuKbn = MyBase.Columns("KaifukuKoteiGakuKbn")
            Me.columnKaifukuTotal = MyBase.Columns("KaifukuTotal")
            Me.columnHasseiKakudaiBoshiTanaoroshiGaku = MyBase.Columns("HasseiKakudaiBoshiTanaoroshiGaku")
            Me.columnHasseiKakudaiBoshiTanaoroshiGakuKbn = MyBase.Columns("HasseiKakudaiBoshiTanaoroshiGakuKbn")
            Me.columnHasseiKakudaiBoshiKoteiGaku = MyBase.Columns("HasseiKakudaiBoshiKoteiGaku")
            Me.columnHasseiKakudaiBoshiKoteiGakuKbn = MyBase.Columns("HasseiKakudaiBoshiKoteiGakuKbn")
            Me.columnHasseiKakudaiBoshiTotal = MyBase.Columns("HasseiKakudaiBoshiTotal")
            Me.columnSaigaiSonshitsuSubTotalTanaoroshiGaku = MyBase.Columns("SaigaiSonshitsuSubTotalTanaoroshiGaku")
            Me.columnSaigaiSonshitsuSubTotalKoteiGaku = MyBase.Columns("SaigaiSonshitsuSubTotalKoteiGaku")
            Me.columnSaigaiSonshitsuSoTotal = MyBase.Columns("SaigaiSonshitsuSoTotal")
            Me.columnHokenTanaoroshiGaku = MyBase.Columns("HokenTanaoroshiGaku")
            Me.columnHokenKoteiGaku = MyBase.Columns("HokenKoteiGaku")
            Me.columnHokenTotal = MyBase.Columns("HokenTotal")
            Me.columnSashihikiTanaoroshiGaku = MyBase.Columns("SashihikiTanaoroshiGaku")
            Me.columnSashihikiKoteiGaku = MyBase.Columns("SashihikiKoteiGaku")
            Me.columnSashihikiTotal = MyBase.Columns("SashihikiTotal")
            Me.columnKampuSaigaiSonshitsuTanaoroshiGaku = MyBase.Columns("KampuSaigaiSonshitsuTanaoroshiGaku")
            Me.columnKampuSaigaiSonshitsuKoteiGaku = MyBase.Columns("KampuSaigaiSonshitsuKoteiGaku")
            Me.columnKampuSaigaiSonshitsuTotal = MyBase.Columns("KampuSaigaiSonshitsuTotal")
            Me.columnChukanSaigaiSonshitsuKurimodoshiTotal = MyBase.Columns("ChukanSaigaiSonshitsuKurimodoshiTotal")
            Me.columnKurimodoshiSaigaiSonshitsuTotal = MyBase.Columns("KurimodoshiSaigaiSonshitsuTotal")
            Me.columnKurikoshiKojoSonshitsuTotal = MyBase.Columns("KurikoshiKojoSonshitsuTotal")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

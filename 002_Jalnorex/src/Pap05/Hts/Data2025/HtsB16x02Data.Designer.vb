Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnShutokuGaku As Global.System.Data.DataColumn
        
        Private columnAsshukuTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShutokuGakuUchi As Global.System.Data.DataColumn
        
        Private columnKisoKimatsuKiso As Global.System.Data.DataColumn
        
        Private columnKisoKimatsuTsumitate As Global.System.Data.DataColumn
        
        Private columnKisoTsumitateTorikuzushi As Global.System.Data.DataColumn
        
        Private columnKisoSashihikiKisoSoto As Global.System.Data.DataColumn
        
        Private columnKisoSashihikiKiso As Global.System.Data.DataColumn
        
        Private columnKisoSonkinKeijo As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshiSoto As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnKisoTotal As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshiSpecialUchi As Global.System.Data.DataColumn
        
        Private columnKisoZenkiKurikoshiSpecial As Global.System.Data.DataColumn
        
        Private columnKisoShokyakuGakuKiso As Global.System.Data.DataColumn
        
        Private columnKyuSashihikiShutoku As Global.System.Data.DataColumn
        
        Private columnKyuSanshutsuGaku1 As Global.System.Data.DataColumn
        
        Private columnKyuZokaGaku As Global.System.Data.DataColumn
        
        Private columnKyuNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnKyuNormalPrintDelLineKbnLeft As Global.System.Data.DataColumn
        
        Private columnKyuNormalPrintDelLineKbnRight As Global.System.Data.DataColumn
        
        Private columnKyuSanshutsuGaku2 As Global.System.Data.DataColumn
        
        Private columnChoseimaeShokyakuGakuKakko As Global.System.Data.DataColumn
        
        Private columnChoseimaeShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnShokyakuHoshoRitsu As Global.System.Data.DataColumn
        
        Private columnKaiteiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKaiteiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnZokaGaku As Global.System.Data.DataColumn
        
        Private columnNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnTokiNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnSpecialShokyakuLimitSoto As Global.System.Data.DataColumn
        
        Private columnSpecialShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnZenkiFusokuGakuUchi As Global.System.Data.DataColumn
        
        Private columnZenkiFusokuGaku As Global.System.Data.DataColumn
        
        Private columnTokiAllShokyakuLimitTotal As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuFusoku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuChoka As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGakuSoto As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoFusokuGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnChokaYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiFusokuGaku As Global.System.Data.DataColumn
        
        Private columnFusokuTokiRoundGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiZenkiGaku As Global.System.Data.DataColumn
        
        Private columnFusokuYokukiKurikoshiTokiGaku As Global.System.Data.DataColumn
        
        Private columnMergerSpecialShokyakuFusokuGaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShokyakuGakuFusokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuFusoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShokyakuGakuChokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuChoka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaTokiNinyoFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoFusokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaTokiNinyoTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoTsumitateGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusokuYokukiKurikoshiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiFusokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusokuTokiRoundGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuTokiRoundGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusokuYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusokuYokukiKurikoshiZenkiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiZenkiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusokuYokukiKurikoshiTokiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiTokiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MergerSpecialShokyakuFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMergerSpecialShokyakuFusokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x02Row
            Get
                Return CType(Me.Rows(index),M_HtsB16x02Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x02RowChanging As M_HtsB16x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x02RowChanged As M_HtsB16x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x02RowDeleting As M_HtsB16x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x02RowDeleted As M_HtsB16x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB16x02Row(ByVal row As M_HtsB16x02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB16x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShutokuGakuSoto As Decimal,  _
                    ByVal ShutokuGaku As Decimal,  _
                    ByVal AsshukuTsumitateGaku As Decimal,  _
                    ByVal SashihikiShutokuGaku As Decimal,  _
                    ByVal SashihikiShutokuGakuUchi As Decimal,  _
                    ByVal KisoKimatsuKiso As Decimal,  _
                    ByVal KisoKimatsuTsumitate As Decimal,  _
                    ByVal KisoTsumitateTorikuzushi As Decimal,  _
                    ByVal KisoSashihikiKisoSoto As Decimal,  _
                    ByVal KisoSashihikiKiso As Decimal,  _
                    ByVal KisoSonkinKeijo As Decimal,  _
                    ByVal KisoZenkiKurikoshiSoto As Decimal,  _
                    ByVal KisoZenkiKurikoshi As Decimal,  _
                    ByVal KisoTotal As Decimal,  _
                    ByVal KisoZenkiKurikoshiSpecialUchi As Decimal,  _
                    ByVal KisoZenkiKurikoshiSpecial As Decimal,  _
                    ByVal KisoShokyakuGakuKiso As Decimal,  _
                    ByVal KyuSashihikiShutoku As Decimal,  _
                    ByVal KyuSanshutsuGaku1 As Decimal,  _
                    ByVal KyuZokaGaku As Decimal,  _
                    ByVal KyuNormalShokyakuLimit As Decimal,  _
                    ByVal KyuNormalPrintDelLineKbnLeft As Boolean,  _
                    ByVal KyuNormalPrintDelLineKbnRight As Boolean,  _
                    ByVal KyuSanshutsuGaku2 As Decimal,  _
                    ByVal ChoseimaeShokyakuGakuKakko As Decimal,  _
                    ByVal ChoseimaeShokyakuGaku As Decimal,  _
                    ByVal ShokyakuHoshoRitsu As Decimal,  _
                    ByVal KaiteiShutokuGaku As Decimal,  _
                    ByVal KaiteiShokyakuGaku As Decimal,  _
                    ByVal ZokaGaku As Decimal,  _
                    ByVal NormalShokyakuLimit As Decimal,  _
                    ByVal TokiNormalShokyakuLimit As Decimal,  _
                    ByVal SpecialShokyakuLimitSoto As Decimal,  _
                    ByVal SpecialShokyakuLimit As Decimal,  _
                    ByVal ZenkiFusokuGakuUchi As Decimal,  _
                    ByVal ZenkiFusokuGaku As Decimal,  _
                    ByVal TokiAllShokyakuLimitTotal As Decimal,  _
                    ByVal TokiShokyakuGaku As Decimal,  _
                    ByVal SashihikiShokyakuGakuFusoku As Decimal,  _
                    ByVal SashihikiShokyakuGakuChoka As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGakuSoto As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGaku As Decimal,  _
                    ByVal ChokaTokiNinyoFusokuGaku As Decimal,  _
                    ByVal ChokaTokiNinyoTsumitateGaku As Decimal,  _
                    ByVal ChokaYokukiKurikoshiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiFusokuGaku As Decimal,  _
                    ByVal FusokuTokiRoundGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiZenkiGaku As Decimal,  _
                    ByVal FusokuYokukiKurikoshiTokiGaku As Decimal,  _
                    ByVal MergerSpecialShokyakuFusokuGaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB16x02Row
            Dim rowM_HtsB16x02Row As M_HtsB16x02Row = CType(Me.NewRow,M_HtsB16x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShutokuGakuSoto, ShutokuGaku, AsshukuTsumitateGaku, SashihikiShutokuGaku, SashihikiShutokuGakuUchi, KisoKimatsuKiso, KisoKimatsuTsumitate, KisoTsumitateTorikuzushi, KisoSashihikiKisoSoto, KisoSashihikiKiso, KisoSonkinKeijo, KisoZenkiKurikoshiSoto, KisoZenkiKurikoshi, KisoTotal, KisoZenkiKurikoshiSpecialUchi, KisoZenkiKurikoshiSpecial, KisoShokyakuGakuKiso, KyuSashihikiShutoku, KyuSanshutsuGaku1, KyuZokaGaku, KyuNormalShokyakuLimit, KyuNormalPrintDelLineKbnLeft, KyuNormalPrintDelLineKbnRight, KyuSanshutsuGaku2, ChoseimaeShokyakuGakuKakko, ChoseimaeShokyakuGaku, ShokyakuHoshoRitsu, KaiteiShutokuGaku, KaiteiShokyakuGaku, ZokaGaku, NormalShokyakuLimit, TokiNormalShokyakuLimit, SpecialShokyakuLimitSoto, SpecialShokyakuLimit, ZenkiFusokuGakuUchi, ZenkiFusokuGaku, TokiAllShokyakuLimitTotal, TokiShokyakuGaku, SashihikiShokyakuGakuFusoku, SashihikiShokyakuGakuChoka, ChokaZenkiKurikoshiGakuSoto, ChokaZenkiKurikoshiGaku, ChokaTokiNinyoFusokuGaku, ChokaTokiNinyoTsumitateGaku, ChokaYokukiKurikoshiGaku, FusokuYokukiKurikoshiFusokuGaku, FusokuTokiRoundGaku, FusokuYokukiKurikoshiGaku, FusokuYokukiKurikoshiZenkiGaku, FusokuYokukiKurikoshiTokiGaku, MergerSpecialShokyakuFusokuGaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x02Row)
            Return rowM_HtsB16x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB16x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB16x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x02DataTable = CType(MyBase.Clone,M_HtsB16x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShutokuGakuSoto = MyBase.Columns("ShutokuGakuSoto")
            Me.columnShutokuGaku = MyBase.Columns("ShutokuGaku")
            Me.columnAsshukuTsumitateGaku = MyBase.Columns("AsshukuTsumitateGaku")
            Me.columnSashihikiShutokuGaku = MyBase.Columns("SashihikiShutokuGaku")
            Me.columnSashihikiShutokuGakuUchi = MyBase.Columns("SashihikiShutokuGakuUchi")
            Me.columnKisoKimatsuKiso = MyBase.Columns("KisoKimatsuKiso")
            Me.columnKisoKimatsuTsumitate = MyBase.Columns("KisoKimatsuTsumitate")
            Me.columnKisoTsumitateTorikuzushi = MyBase.Columns("KisoTsumitateTorikuzushi")
            Me.columnKisoSashihikiKisoSoto = MyBase.Columns("KisoSashihikiKisoSoto")
            Me.columnKisoSashihikiKiso = MyBase.Columns("KisoSashihikiKiso")
            Me.columnKisoSonkinKeijo = MyBase.Columns("KisoSonkinKeijo")
            Me.columnKisoZenkiKurikoshiSoto = MyBase.Columns("KisoZenkiKurikoshiSoto")
            Me.columnKisoZenkiKurikoshi = MyBase.Columns("KisoZenkiKurikoshi")
            Me.columnKisoTotal = MyBase.Columns("KisoTotal")
            Me.columnKisoZenkiKurikoshiSpecialUchi = MyBase.Columns("KisoZenkiKurikoshiSpecialUchi")
            Me.columnKisoZenkiKurikoshiSpecial = MyBase.Columns("KisoZenkiKurikoshiSpecial")
            Me.columnKisoShokyakuGakuKiso = MyBase.Columns("KisoShokyakuGakuKiso")
            Me.columnKyuSashihikiShutoku = MyBase.Columns("KyuSashihikiShutoku")
            Me.columnKyuSanshutsuGaku1 = MyBase.Columns("KyuSanshutsuGaku1")
            Me.columnKyuZokaGaku = MyBase.Columns("KyuZokaGaku")
            Me.columnKyuNormalShokyakuLimit = MyBase.Columns("KyuNormalShokyakuLimit")
            Me.columnKyuNormalPrintDelLineKbnLeft = MyBase.Columns("KyuNormalPrintDelLineKbnLeft")
            Me.columnKyuNormalPrintDelLineKbnRight = MyBase.Columns("KyuNormalPrintDelLineKbnRight")
            Me.columnKyuSanshutsuGaku2 = MyBase.Columns("KyuSanshutsuGaku2")
            Me.columnChoseimaeShokyakuGakuKakko = MyBase.Columns("ChoseimaeShokyakuGakuKakko")
            Me.columnChoseimaeShokyakuGaku = MyBase.Columns("ChoseimaeShokyakuGaku")
            Me.columnShokyakuHoshoRitsu = MyBase.Columns("ShokyakuHoshoRitsu")
            Me.columnKaiteiShutokuGaku = MyBase.Columns("KaiteiShutokuGaku")
            Me.columnKaiteiShokyakuGaku = MyBase.Columns("KaiteiShokyakuGaku")
            Me.columnZokaGaku = MyBase.Columns("ZokaGaku")
            Me.columnNormalShokyakuLimit = MyBase.Columns("NormalShokyakuLimit")
            Me.columnTokiNormalShokyakuLimit = MyBase.Columns("TokiNormalShokyakuLimit")
            Me.columnSpecialShokyakuLimitSoto = MyBase.Columns("SpecialShokyakuLimitSoto")
            Me.columnSpecialShokyakuLimit = MyBase.Columns("SpecialShokyakuLimit")
            Me.columnZenkiFusokuGakuUchi = MyBase.Columns("ZenkiFusokuGakuUchi")
            Me.columnZenkiFusokuGaku = MyBase.Columns("ZenkiFusokuGaku")
            Me.columnTokiAllShokyakuLimitTotal = MyBase.Columns("TokiAllShokyakuLimitTotal")
            Me.columnTokiShokyakuGaku = MyBase.Columns("TokiShokyakuGaku")
            Me.columnSashihikiShokyakuGakuFusoku = MyBase.Columns("SashihikiShokyakuGakuFusoku")
            Me.columnSashihikiShokyakuGakuChoka = MyBase.Columns("SashihikiShokyakuGakuChoka")
            Me.columnChokaZenkiKurikoshiGakuSoto = MyBase.Columns("ChokaZenkiKurikoshiGakuSoto")
            Me.columnChokaZenkiKurikoshiGaku = MyBase.Columns("ChokaZenkiKurikoshiGaku")
            Me.columnChokaTokiNinyoFusokuGaku = MyBase.Columns("ChokaTokiNinyoFusokuGaku")
            Me.columnChokaTokiNinyoTsumitateGaku = MyBase.Columns("ChokaTokiNinyoTsumitateGaku")
            Me.columnChokaYokukiKurikoshiGaku = MyBase.Columns("ChokaYokukiKurikoshiGaku")
            Me.columnFusokuYokukiKurikoshiFusokuGaku = MyBase.Columns("FusokuYokukiKurikoshiFusokuGaku")
            Me.columnFusokuTokiRoundGaku = MyBase.Columns("FusokuTokiRoundGaku")
            Me.columnFusokuYokukiKurikoshiGaku = MyBase.Columns("FusokuYokukiKurikoshiGaku")
            Me.columnFusokuYokukiKurikoshiZenkiGaku = MyBase.Columns("FusokuYokukiKurikoshiZenkiGaku")
            Me.columnFusokuYokukiKurikoshiTokiGaku = MyBase.Columns("FusokuYokukiKurikoshiTokiGaku")
            Me.columnMergerSpecialShokyakuFusokuGaku = MyBase.Columns("MergerSpecialShokyakuFusokuGaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

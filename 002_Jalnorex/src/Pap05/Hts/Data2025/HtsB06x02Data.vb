' Defines the typed table M_HtsB06x02DataTable inside the HtsB06x02Data data set and gives named,
' typed access to its rows and 56 cached columns. Each column is held in a private field that
' InitVars fills by looking the name up in the base Columns collection, and the Column properties
' return those fields. Rows enter through either AddM_HtsB06x02Row overload, which append to the
' base Rows collection. They are read back by position through the default Item property or by the
' JimushoID and NaibuID pair through FindByJimushoIDNaibuID. Clone copies the schema through the
' base class and then reruns InitVars so the copy's fields point at its own columns.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x02Row)
        
        ''' <summary>
        ''' Each column field caches the DataColumn of the same name from this table's Columns
        ''' collection. All 56 are assigned together in InitVars and stay Nothing until it has run,
        ''' so nothing that reads them is usable before that call.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NaibuID is the second value of the key array that FindByJimushoIDNaibuID passes to
        ''' Rows.Find, after JimushoID. The add overload takes it as an Integer at position 1 of the
        ''' value array.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTokiKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnTokiHojinzeigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The add overload supplies TokiHojinzeigakuKbn as a Boolean at position 4 of the value
        ''' array, directly after the Decimal TokiHojinzeigaku at position 3.
        ''' </summary>
        Private columnTokiHojinzeigakuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKingaku As Global.System.Data.DataColumn
        
        Private columnKessonKinTokiKojogaku As Global.System.Data.DataColumn
        
        Private columnSenpakuSonkinSannyugaku As Global.System.Data.DataColumn
        
        Private columnSenpakuEkikinSannyugaku As Global.System.Data.DataColumn
        
        Private columnUnionLossSonkinFusannyugaku As Global.System.Data.DataColumn
        
        Private columnUnionLossExcessSonkinSannyugaku As Global.System.Data.DataColumn
        
        Private columnTokiShotoku As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcChoseiForeignJigyoshoShotoku As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcChoseiForeignGensenShotoku As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcChoseiForeignShotokuTotal As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcChoseiForeignHiKazeiShotoku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean in the add overload, at position 16 of the value array, between the Decimal
        ''' values at 15 and 17.
        ''' </summary>
        Private columnKojoGendoCalcChoseiForeignHiKazeiShotokuKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcChoseiForeignSashihikiShotoku As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcShotokuGendogaku As Global.System.Data.DataColumn
        
        Private columnKojoGendoCalcHikakuForeignShotoku As Global.System.Data.DataColumn
        
        Private columnHojinzeiKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnHo69jyo1KoKojoKingaku As Global.System.Data.DataColumn
        
        Private columnHo69jyo2KoKojoKingaku As Global.System.Data.DataColumn
        
        Private columnHo69jyo3KoKojoKingaku As Global.System.Data.DataColumn
        
        Private columnHojinToshoShinkokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoKingaku As Global.System.Data.DataColumn
        
        Private columnForeignTokiRiekiForeign As Global.System.Data.DataColumn
        
        Private columnForeignTokiRiekiHikazei As Global.System.Data.DataColumn
        
        Private columnKojoForeignHojinZeiForeign As Global.System.Data.DataColumn
        
        Private columnKojoForeignHojinZeiHikazei As Global.System.Data.DataColumn
        
        Private columnKousaihiSonkinFusannyuForeign As Global.System.Data.DataColumn
        
        Private columnKousaihiSonkinFusannyuHikazei As Global.System.Data.DataColumn
        
        Private columnKashidaoreModoshiireForeign As Global.System.Data.DataColumn
        
        Private columnKashidaoreModoshiireHikazei As Global.System.Data.DataColumn
        
        Private columnKasanSubForeignShotoku As Global.System.Data.DataColumn
        
        Private columnKasanSubHikazeiShotoku As Global.System.Data.DataColumn
        
        Private columnKashidaoreKuriireForeign As Global.System.Data.DataColumn
        
        Private columnKashidaoreKuriireHikazei As Global.System.Data.DataColumn
        
        Private columnGenzanSubForeignShotoku As Global.System.Data.DataColumn
        
        Private columnGenzanSubHikazeiShotoku As Global.System.Data.DataColumn
        
        Private columnForeignShotoku As Global.System.Data.DataColumn
        
        Private columnHikazeiShotoku As Global.System.Data.DataColumn
        
        Private columnChihoTokiKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnChihoSashihikiKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnChihoKazeiHojinZei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Supplied as a Decimal at position 46 of the value array, so fractional values keep their
        ''' exact decimal digits rather than passing through a binary floating type.
        ''' </summary>
        Private columnChihoChihoHojinZeiZeritsu As Global.System.Data.DataColumn
        
        Private columnChihoChihoHojinZei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean at position 48 of the value array, following the Decimal at 47.
        ''' </summary>
        Private columnChihoChihoHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnChihoChihoHojinzeiKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnChihoKojoGaku As Global.System.Data.DataColumn
        
        Private columnChihoToshoShinkokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnChihoForeignZeiKojogaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The add overload takes RowVersion as a Byte array at position 53 of the value array. It
        ''' is the only array-typed value the table receives there.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LastUpdateUserID (String, position 54) and LastUpdateTime (Date, position 55) close the
        ''' value array, so any new column inserted before them shifts their positions.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Every Column property returns its cached field without a fresh lookup. The result is
        ''' Nothing if InitVars has not run or the named column was absent, and indexing a row with
        ''' that Nothing column then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashidaoreKuriireHikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreKuriireHikazei
            End Get
        End Property
        
        ''' <summary>
        ''' GenzanSubForeignShotoku and GenzanSubHikazeiShotoku sit at positions 38 and 39 of the
        ''' add overload's value array, matching their order of assignment in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenzanSubForeignShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanSubForeignShotoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenzanSubHikazeiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanSubHikazeiShotoku
            End Get
        End Property
        
        ''' <summary>
        ''' ForeignShotoku and HikazeiShotoku are positions 40 and 41, the last two values before
        ''' the Chiho-prefixed group begins.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiShotoku
            End Get
        End Property
        
        ''' <summary>
        ''' The Chiho-prefixed columns fill positions 42 through 52 of the value array, between
        ''' HikazeiShotoku at 41 and RowVersion at 53. Reordering them in the array without matching
        ''' the table's column order would store values in the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoTokiKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoTokiKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoHojinzeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoHojinzeiKojoGendogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoSashihikiKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoSashihikiKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoKazeiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKazeiHojinZei
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal rate column at position 46. Reading it before InitVars gives
        ''' Nothing, like every other accessor here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoChihoHojinZeiZeritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChihoHojinZeiZeritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoChihoHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChihoHojinZei
            End Get
        End Property
        
        ''' <summary>
        ''' Boolean column at position 48 in the add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoChihoHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChihoHojinZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoChihoHojinzeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChihoHojinzeiKojoGendogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoToshoShinkokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoToshoShinkokuKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoForeignZeiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoForeignZeiKojogaku
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersion is the Byte array column at position 53.
        ''' </summary>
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
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until their changes are accepted, so this count
        ''' can exceed the number of rows whose values are still readable. Browsable(false) keeps
        ''' the property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero based, and the Rows indexer throws IndexOutOfRangeException outside 0
        ''' to Count - 1. A returned row in the Deleted state still throws when its current values
        ''' are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x02Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x02Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Four typed events, one for each stage of a row change or deletion, all sharing the
        ''' M_HtsB06x02RowChangeEventHandler delegate so handlers receive the typed row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02RowChanging As M_HtsB06x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02RowChanged As M_HtsB06x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02RowDeleting As M_HtsB06x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02RowDeleted As M_HtsB06x02RowChangeEventHandler
        
        ''' <summary>
        ''' Appends an existing detached row, normally one from this table's NewRow. Rows.Add throws
        ''' ArgumentException if the row already belongs to this or another table, and it checks the
        ''' table's constraints before the row is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x02Row(ByVal row As M_HtsB06x02Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, then returns it so the caller can keep
        ''' working with the attached row. Because all numeric and Boolean parameters are value
        ''' types, this overload can never leave those columns null. Passing Nothing for one of them
        ''' stores zero or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal TokiKojoForeignHojinZei As Decimal,  _
                    ByVal TokiHojinzeigaku As Decimal,  _
                    ByVal TokiHojinzeigakuKbn As Boolean,  _
                    ByVal ShotokuKingaku As Decimal,  _
                    ByVal KessonKinTokiKojogaku As Decimal,  _
                    ByVal SenpakuSonkinSannyugaku As Decimal,  _
                    ByVal SenpakuEkikinSannyugaku As Decimal,  _
                    ByVal UnionLossSonkinFusannyugaku As Decimal,  _
                    ByVal UnionLossExcessSonkinSannyugaku As Decimal,  _
                    ByVal TokiShotoku As Decimal,  _
                    ByVal KojoGendoCalcChoseiForeignJigyoshoShotoku As Decimal,  _
                    ByVal KojoGendoCalcChoseiForeignGensenShotoku As Decimal,  _
                    ByVal KojoGendoCalcChoseiForeignShotokuTotal As Decimal,  _
                    ByVal KojoGendoCalcChoseiForeignHiKazeiShotoku As Decimal,  _
                    ByVal KojoGendoCalcChoseiForeignHiKazeiShotokuKbn As Boolean,  _
                    ByVal KojoGendoCalcChoseiForeignSashihikiShotoku As Decimal,  _
                    ByVal KojoGendoCalcShotokuGendogaku As Decimal,  _
                    ByVal KojoGendoCalcHikakuForeignShotoku As Decimal,  _
                    ByVal HojinzeiKojoGendogaku As Decimal,  _
                    ByVal Ho69jyo1KoKojoKingaku As Decimal,  _
                    ByVal Ho69jyo2KoKojoKingaku As Decimal,  _
                    ByVal Ho69jyo3KoKojoKingaku As Decimal,  _
                    ByVal HojinToshoShinkokuKojoGaku As Decimal,  _
                    ByVal TokiKojoKingaku As Decimal,  _
                    ByVal ForeignTokiRiekiForeign As Decimal,  _
                    ByVal ForeignTokiRiekiHikazei As Decimal,  _
                    ByVal KojoForeignHojinZeiForeign As Decimal,  _
                    ByVal KojoForeignHojinZeiHikazei As Decimal,  _
                    ByVal KousaihiSonkinFusannyuForeign As Decimal,  _
                    ByVal KousaihiSonkinFusannyuHikazei As Decimal,  _
                    ByVal KashidaoreModoshiireForeign As Decimal,  _
                    ByVal KashidaoreModoshiireHikazei As Decimal,  _
                    ByVal KasanSubForeignShotoku As Decimal,  _
                    ByVal KasanSubHikazeiShotoku As Decimal,  _
                    ByVal KashidaoreKuriireForeign As Decimal,  _
                    ByVal KashidaoreKuriireHikazei As Decimal,  _
                    ByVal GenzanSubForeignShotoku As Decimal,  _
                    ByVal GenzanSubHikazeiShotoku As Decimal,  _
                    ByVal ForeignShotoku As Decimal,  _
                    ByVal HikazeiShotoku As Decimal,  _
                    ByVal ChihoTokiKojoForeignHojinZei As Decimal,  _
                    ByVal ChihoHojinzeiKojoGendogaku As Decimal,  _
                    ByVal ChihoSashihikiKojoForeignHojinZei As Decimal,  _
                    ByVal ChihoKazeiHojinZei As Decimal,  _
                    ByVal ChihoChihoHojinZeiZeritsu As Decimal,  _
                    ByVal ChihoChihoHojinZei As Decimal,  _
                    ByVal ChihoChihoHojinZeiKbn As Boolean,  _
                    ByVal ChihoChihoHojinzeiKojoGendogaku As Decimal,  _
                    ByVal ChihoKojoGaku As Decimal,  _
                    ByVal ChihoToshoShinkokuKojoGaku As Decimal,  _
                    ByVal ChihoForeignZeiKojogaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x02Row
            ' NewRow gives a detached row carrying this table's schema and column defaults, so a
            ' failure in the next steps leaves the table's rows unchanged.
            Dim rowM_HtsB06x02Row As M_HtsB06x02Row = CType(Me.NewRow,M_HtsB06x02Row)
            ' The 56 values are matched to columns purely by position, so this array must follow
            ' the table's column order exactly. For example, JimushoID is element 0, NaibuID
            ' element 1, ChihoForeignZeiKojogaku element 52 and LastUpdateTime element 55. A new
            ' column needs a parameter and an array slot at the same index.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TokiKojoForeignHojinZei, TokiHojinzeigaku, TokiHojinzeigakuKbn, ShotokuKingaku, KessonKinTokiKojogaku, SenpakuSonkinSannyugaku, SenpakuEkikinSannyugaku, UnionLossSonkinFusannyugaku, UnionLossExcessSonkinSannyugaku, TokiShotoku, KojoGendoCalcChoseiForeignJigyoshoShotoku, KojoGendoCalcChoseiForeignGensenShotoku, KojoGendoCalcChoseiForeignShotokuTotal, KojoGendoCalcChoseiForeignHiKazeiShotoku, KojoGendoCalcChoseiForeignHiKazeiShotokuKbn, KojoGendoCalcChoseiForeignSashihikiShotoku, KojoGendoCalcShotokuGendogaku, KojoGendoCalcHikakuForeignShotoku, HojinzeiKojoGendogaku, Ho69jyo1KoKojoKingaku, Ho69jyo2KoKojoKingaku, Ho69jyo3KoKojoKingaku, HojinToshoShinkokuKojoGaku, TokiKojoKingaku, ForeignTokiRiekiForeign, ForeignTokiRiekiHikazei, KojoForeignHojinZeiForeign, KojoForeignHojinZeiHikazei, KousaihiSonkinFusannyuForeign, KousaihiSonkinFusannyuHikazei, KashidaoreModoshiireForeign, KashidaoreModoshiireHikazei, KasanSubForeignShotoku, KasanSubHikazeiShotoku, KashidaoreKuriireForeign, KashidaoreKuriireHikazei, GenzanSubForeignShotoku, GenzanSubHikazeiShotoku, ForeignShotoku, HikazeiShotoku, ChihoTokiKojoForeignHojinZei, ChihoHojinzeiKojoGendogaku, ChihoSashihikiKojoForeignHojinZei, ChihoKazeiHojinZei, ChihoChihoHojinZeiZeritsu, ChihoChihoHojinZei, ChihoChihoHojinZeiKbn, ChihoChihoHojinzeiKojoGendogaku, ChihoKojoGaku, ChihoToshoShinkokuKojoGaku, ChihoForeignZeiKojogaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' ItemArray writes each element into the column at the same index and converts it to
            ' that column's type. A value that cannot be converted throws here, while the row is
            ' still detached.
            rowM_HtsB06x02Row.ItemArray = columnValuesArray
            ' Constraints are checked on Add. If the table's primary key is JimushoID plus
            ' NaibuID, as the Find call below requires, adding a second row with the same pair,
            ' for example "A01" and 7 twice, throws ConstraintException and the row is not added.
            Me.Rows.Add(rowM_HtsB06x02Row)
            ' Returns the same row object that was added, now attached and in the Added state
            ' until changes are accepted.
            Return rowM_HtsB06x02Row
        End Function
        
        ''' <summary>
        ''' Looks up one row by its key pair and returns it typed, or Nothing when no row has that
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x02Row
            ' Rows.Find matches the array against the primary key columns in order, so JimushoID
            ' must come before NaibuID. It throws MissingPrimaryKeyException if the table has no
            ' primary key, and it returns Nothing on no match, so callers must test for Nothing
            ' before use.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x02Row)
        End Function
        
        ''' <summary>
        ''' Copies structure only, not rows, and returns it as the base type. Callers cast back to
        ''' M_HtsB06x02DataTable to use the typed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema
            ' onto it. The CType succeeds only because CreateInstance returns this same type.
            Dim cln As M_HtsB06x02DataTable = CType(MyBase.Clone,M_HtsB06x02DataTable)
            ' The clone has its own DataColumn objects, so InitVars must run on it to point its
            ' cached fields at those columns rather than leaving them unset.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base DataTable whenever it needs a fresh empty table of the same type, as
        ''' during Clone. Returning this class keeps copies typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x02DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name lookup in MyBase.Columns. A name that is not
        ''' found yields Nothing without an error, so a renamed column surfaces only later, when its
        ''' field is used. It must run whenever the Columns collection is replaced, as Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The two key columns are bound first, and FindByJimushoIDNaibuID relies on the
            ' table's primary key being set on these same columns in this order.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnTokiKojoForeignHojinZei = MyBase.Columns("TokiKojoForeignHojinZei")
            Me.columnTokiHojinzeigaku = MyBase.Columns("TokiHojinzeigaku")
            Me.columnTokiHojinzeigakuKbn = MyBase.Columns("TokiHojinzeigakuKbn")
            Me.columnShotokuKingaku = MyBase.Columns("ShotokuKingaku")
            Me.columnKessonKinTokiKojogaku = MyBase.Columns("KessonKinTokiKojogaku")
            Me.columnSenpakuSonkinSannyugaku = MyBase.Columns("SenpakuSonkinSannyugaku")
            Me.columnSenpakuEkikinSannyugaku = MyBase.Columns("SenpakuEkikinSannyugaku")
            Me.columnUnionLossSonkinFusannyugaku = MyBase.Columns("UnionLossSonkinFusannyugaku")
            Me.columnUnionLossExcessSonkinSannyugaku = MyBase.Columns("UnionLossExcessSonkinSannyugaku")
            Me.columnTokiShotoku = MyBase.Columns("TokiShotoku")
            Me.columnKojoGendoCalcChoseiForeignJigyoshoShotoku = MyBase.Columns("KojoGendoCalcChoseiForeignJigyoshoShotoku")
            Me.columnKojoGendoCalcChoseiForeignGensenShotoku = MyBase.Columns("KojoGendoCalcChoseiForeignGensenShotoku")
            Me.columnKojoGendoCalcChoseiForeignShotokuTotal = MyBase.Columns("KojoGendoCalcChoseiForeignShotokuTotal")
            Me.columnKojoGendoCalcChoseiForeignHiKazeiShotoku = MyBase.Columns("KojoGendoCalcChoseiForeignHiKazeiShotoku")
            Me.columnKojoGendoCalcChoseiForeignHiKazeiShotokuKbn = MyBase.Columns("KojoGendoCalcChoseiForeignHiKazeiShotokuKbn")
            Me.columnKojoGendoCalcChoseiForeignSashihikiShotoku = MyBase.Columns("KojoGendoCalcChoseiForeignSashihikiShotoku")
            Me.columnKojoGendoCalcShotokuGendogaku = MyBase.Columns("KojoGendoCalcShotokuGendogaku")
            Me.columnKojoGendoCalcHikakuForeignShotoku = MyBase.Columns("KojoGendoCalcHikakuForeignShotoku")
            Me.columnHojinzeiKojoGendogaku = MyBase.Columns("HojinzeiKojoGendogaku")
            Me.columnHo69jyo1KoKojoKingaku = MyBase.Columns("Ho69jyo1KoKojoKingaku")
            Me.columnHo69jyo2KoKojoKingaku = MyBase.Columns("Ho69jyo2KoKojoKingaku")
            Me.columnHo69jyo3KoKojoKingaku = MyBase.Columns("Ho69jyo3KoKojoKingaku")
            Me.columnHojinToshoShinkokuKojoGaku = MyBase.Columns("HojinToshoShinkokuKojoGaku")
            Me.columnTokiKojoKingaku = MyBase.Columns("TokiKojoKingaku")
            Me.columnForeignTokiRiekiForeign = MyBase.Columns("ForeignTokiRiekiForeign")
            Me.columnForeignTokiRiekiHikazei = MyBase.Columns("ForeignTokiRiekiHikazei")
            Me.columnKojoForeignHojinZeiForeign = MyBase.Columns("KojoForeignHojinZeiForeign")
            Me.columnKojoForeignHojinZeiHikazei = MyBase.Columns("KojoForeignHojinZeiHikazei")
            Me.columnKousaihiSonkinFusannyuForeign = MyBase.Columns("KousaihiSonkinFusannyuForeign")
            Me.columnKousaihiSonkinFusannyuHikazei = MyBase.Columns("KousaihiSonkinFusannyuHikazei")
            Me.columnKashidaoreModoshiireForeign = MyBase.Columns("KashidaoreModoshiireForeign")
            Me.columnKashidaoreModoshiireHikazei = MyBase.Columns("KashidaoreModoshiireHikazei")
            Me.columnKasanSubForeignShotoku = MyBase.Columns("KasanSubForeignShotoku")
            Me.columnKasanSubHikazeiShotoku = MyBase.Columns("KasanSubHikazeiShotoku")
            Me.columnKashidaoreKuriireForeign = MyBase.Columns("KashidaoreKuriireForeign")
            Me.columnKashidaoreKuriireHikazei = MyBase.Columns("KashidaoreKuriireHikazei")
            Me.columnGenzanSubForeignShotoku = MyBase.Columns("GenzanSubForeignShotoku")
            Me.columnGenzanSubHikazeiShotoku = MyBase.Columns("GenzanSubHikazeiShotoku")
            Me.columnForeignShotoku = MyBase.Columns("ForeignShotoku")
            Me.columnHikazeiShotoku = MyBase.Columns("HikazeiShotoku")
            Me.columnChihoTokiKojoForeignHojinZei = MyBase.Columns("ChihoTokiKojoForeignHojinZei")
            Me.columnChihoHojinzeiKojoGendogaku = MyBase.Columns("ChihoHojinzeiKojoGendogaku")
            Me.columnChihoSashihikiKojoForeignHojinZei = MyBase.Columns("ChihoSashihikiKojoForeignHojinZei")
            Me.columnChihoKazeiHojinZei = MyBase.Columns("ChihoKazeiHojinZei")
            Me.columnChihoChihoHojinZeiZeritsu = MyBase.Columns("ChihoChihoHojinZeiZeritsu")
            Me.columnChihoChihoHojinZei = MyBase.Columns("ChihoChihoHojinZei")
            Me.columnChihoChihoHojinZeiKbn = MyBase.Columns("ChihoChihoHojinZeiKbn")
            Me.columnChihoChihoHojinzeiKojoGendogaku = MyBase.Columns("ChihoChihoHojinzeiKojoGendogaku")
            Me.columnChihoKojoGaku = MyBase.Columns("ChihoKojoGaku")
            Me.columnChihoToshoShinkokuKojoGaku = MyBase.Columns("ChihoToshoShinkokuKojoGaku")
            Me.columnChihoForeignZeiKojogaku = MyBase.Columns("ChihoForeignZeiKojogaku")
            ' The last three bindings cover the columns that close the add overload's value array
            ' at positions 53 to 55.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

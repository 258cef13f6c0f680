' Holds one typed table of the dataset, whose rows carry a two-part key, three groups of values
' numbered 1 to 3, a run of unnumbered amounts, a further group of Gyoyo-prefixed values, and
' update bookkeeping columns. Each column has a private field. InitVars fills those fields by name
' from the base Columns collection, and the read-only Column properties hand them out. Rows enter
' through the two AddM_HtsB14x09Row overloads and are looked up by key through
' FindByJimushoIDNaibuID. Clone and CreateInstance work together so that a copied table is of this
' same type and has its fields bound to its own columns. With Option Strict Off, implicit
' narrowing conversions are allowed in this code.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB14x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB14x09DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB14x09Row)
        
        ''' <summary>
        ''' Each column field stays Nothing until InitVars binds it to the column of the same name
        ''' in MyBase.Columns; every Column property below returns the field as it stands, so before
        ''' that binding they all return Nothing.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Together with JimushoID, this is one of the two values FindByJimushoIDNaibuID passes as
        ''' the key, in the order JimushoID then NaibuID; it is typed Integer in the add overload,
        ''' while JimushoID is a String.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The columns ending in 1 sit at ItemArray positions 2 to 9 in the value-taking add
        ''' overload, beginning with this Date; their place in that array, not their name, decides
        ''' which column receives each value.
        ''' </summary>
        Private columnIkoDate1 As Global.System.Data.DataColumn
        
        Private columnShisanChoboKagaku1 As Global.System.Data.DataColumn
        
        Private columnFusaiChoboKagaku1 As Global.System.Data.DataColumn
        
        Private columnRiekiTsumitateGaku1 As Global.System.Data.DataColumn
        
        Private columnBokaShisanGaku1 As Global.System.Data.DataColumn
        
        Private columnShutokuZaisanZanGaku1 As Global.System.Data.DataColumn
        
        Private columnRuisekiEkikinSannyuGau1 As Global.System.Data.DataColumn
        
        Private columnRuisekiSonkinSannyuGau1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 10 to 15 of the add overload's array hold the group ending in 2, starting with
        ''' this Date column; a column inserted or moved in the schema shifts every later position.
        ''' </summary>
        Private columnIkoDate2 As Global.System.Data.DataColumn
        
        Private columnShisanChoboKagaku2 As Global.System.Data.DataColumn
        
        Private columnFusaiChoboKagaku2 As Global.System.Data.DataColumn
        
        Private columnRiekiTsumitateGaku2 As Global.System.Data.DataColumn
        
        Private columnBokaShisanGaku2 As Global.System.Data.DataColumn
        
        Private columnShutokuZaisanZanGaku2 As Global.System.Data.DataColumn
        
        Private columnShushiChokaGaku As Global.System.Data.DataColumn
        
        Private columnJikaHyokasonGaku As Global.System.Data.DataColumn
        
        Private columnJikaHyokaekiGaku As Global.System.Data.DataColumn
        
        Private columnZaisanzangaku As Global.System.Data.DataColumn
        
        Private columnBokaJunshisanGaku As Global.System.Data.DataColumn
        
        Private columnToshoChoseiZaisanzangaku As Global.System.Data.DataColumn
        
        Private columnRuisekiEkikinSanyuGau2 As Global.System.Data.DataColumn
        
        Private columnRuisekiSonkinSanyuGau2 As Global.System.Data.DataColumn
        
        Private columnToshoZaisanzangaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The add overload types this column as Boolean, unlike its neighbouring Decimal amounts,
        ''' and places it at array position 25, directly after ToshoZaisanzangaku.
        ''' </summary>
        Private columnToshoZaisanzangakuKbn As Global.System.Data.DataColumn
        
        Private columnTokiShishutsuGaku As Global.System.Data.DataColumn
        
        Private columnSonkiFusannyuGaku As Global.System.Data.DataColumn
        
        Private columnTokiYoninGaku As Global.System.Data.DataColumn
        
        Private columnTokiMokutekiShishutsuGaku As Global.System.Data.DataColumn
        
        Private columnTokiJisshiJigyoShunyuGaku As Global.System.Data.DataColumn
        
        Private columnEkikiFusannyuGaku As Global.System.Data.DataColumn
        
        Private columnTokiKasanGaku As Global.System.Data.DataColumn
        
        Private columnJisshiJigyoShunyuGaku As Global.System.Data.DataColumn
        
        Private columnSashihiki As Global.System.Data.DataColumn
        
        Private columnTokiSonkinFusannyuGaku As Global.System.Data.DataColumn
        
        Private columnTokiEkikinFusannyuGaku As Global.System.Data.DataColumn
        
        Private columnKimatsuZaisanzangaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The group ending in 3 starts here at array position 38 and runs through BokaShisanGaku3
        ''' at 42, followed by the three MisaiCalc amounts at 43 to 45.
        ''' </summary>
        Private columnIkoDate3 As Global.System.Data.DataColumn
        
        Private columnShisanChoboKagaku3 As Global.System.Data.DataColumn
        
        Private columnFusaiChoboKagaku3 As Global.System.Data.DataColumn
        
        Private columnRiekiTsumitateGaku3 As Global.System.Data.DataColumn
        
        Private columnBokaShisanGaku3 As Global.System.Data.DataColumn
        
        Private columnMisaiCalcShutokuGaku As Global.System.Data.DataColumn
        
        Private columnMisaiCalcBokaShisanGaku As Global.System.Data.DataColumn
        
        Private columnMisaiCalcShutokuMisaiGaku As Global.System.Data.DataColumn
        
        Private columnRuisekiEkikinSanyuGaku3 As Global.System.Data.DataColumn
        
        Private columnRuisekiSonkinSanyuGaku3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The two Gyoyo date columns take positions 48 and 49 of the add overload's array; nothing
        ''' in this table checks that the From date is not later than the To date.
        ''' </summary>
        Private columnGyoyoMisaiCalcJisshiDateFrom As Global.System.Data.DataColumn
        
        Private columnGyoyoMisaiCalcJisshiDateTo As Global.System.Data.DataColumn
        
        Private columnGyoyoMisaiCalcShisanMisaiGaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed Boolean in the add overload, at position 51, right after the Decimal it is paired
        ''' with by name; position 54 holds the second Boolean of the Gyoyo group.
        ''' </summary>
        Private columnGyoyoMisaiCalcShisanMisaiGakuKbn As Global.System.Data.DataColumn
        
        Private columnGyoyoMisaiCalcTokiShisanShutokuGaku As Global.System.Data.DataColumn
        
        Private columnGyoyoMisaiCalcTokiEkikinSannyuGaku As Global.System.Data.DataColumn
        
        Private columnGyoyoMisaiCalcTokiEkikinSannyuGakuKbn As Global.System.Data.DataColumn
        
        Private columnGyoyoMisaiCalcKimatsuShutokuGaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Passed to the add overload as a Byte array at position 56, the third-from-last value;
        ''' this is the only array-typed column in the table.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LastUpdateTime is the final value, position 58, so the add overload's array has 59
        ''' entries in all.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns the cached field rather than looking the column up by name each time, so
        ''' renaming a column in the schema without rerunning InitVars leaves this property pointing
        ''' at the old column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanChoboKagaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanChoboKagaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusaiChoboKagaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusaiChoboKagaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiekiTsumitateGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BokaShisanGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBokaShisanGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MisaiCalcShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMisaiCalcShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MisaiCalcBokaShisanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMisaiCalcBokaShisanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MisaiCalcShutokuMisaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMisaiCalcShutokuMisaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuisekiEkikinSanyuGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiEkikinSanyuGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuisekiSonkinSanyuGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiSonkinSanyuGaku3
            End Get
        End Property
        
        ''' <summary>
        ''' Gives callers the column object itself, which can be used for indexing rows, building
        ''' expressions, or checking null through the row's IsNull(DataColumn) overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcJisshiDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcJisshiDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcJisshiDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcJisshiDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcShisanMisaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcShisanMisaiGaku
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Boolean column paired with GyoyoMisaiCalcShisanMisaiGaku; like every other
        ''' Column property, it yields Nothing if InitVars did not find a column by this name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcShisanMisaiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcShisanMisaiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcTokiShisanShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcTokiShisanShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcTokiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcTokiEkikinSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcTokiEkikinSannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcTokiEkikinSannyuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoyoMisaiCalcKimatsuShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoyoMisaiCalcKimatsuShutokuGaku
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the Byte-array column; a row's value here is an array reference, so comparing
        ''' two rows' values with = in code compares references, not contents.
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
        ''' Browsable(false) keeps this count out of designer property grids; the value is read live
        ''' from Rows.Count, so it counts every row in the collection, including rows marked Deleted
        ''' but not yet accepted.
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
        ''' Indexes by position in Rows, so an index below 0 or at or above Count throws from
        ''' Rows(index) before the cast runs; the cast assumes every row in the collection is an
        ''' M_HtsB14x09Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB14x09Row
            Get
                Return CType(Me.Rows(index),M_HtsB14x09Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events below share one handler type, so a single handler method can be attached
        ''' to any of the changing, changed, deleting and deleted notifications for this table's
        ''' rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB14x09RowChanging As M_HtsB14x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB14x09RowChanged As M_HtsB14x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB14x09RowDeleting As M_HtsB14x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB14x09RowDeleted As M_HtsB14x09RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already built; DataRowCollection.Add rejects a row that
        ''' belongs to another table or is already in this one, and raises a constraint error if its
        ''' key values duplicate an existing row under a defined primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB14x09Row(ByVal row As M_HtsB14x09Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a complete row in one call, taking one argument per column in the same
        ''' order as the columns, and returns the attached row so the caller can keep working with
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB14x09Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal IkoDate1 As Date, ByVal ShisanChoboKagaku1 As Decimal, ByVal FusaiChoboKagaku1 As Decimal, ByVal RiekiTsumitateGaku1 As Decimal, ByVal BokaShisanGaku1 As Decimal, ByVal ShutokuZaisanZanGaku1 As Decimal, ByVal RuisekiEkikinSannyuGau1 As Decimal, ByVal RuisekiSonkinSannyuGau1 As Decimal, ByVal IkoDate2 As Date, ByVal ShisanChoboKagaku2 As Decimal, ByVal FusaiChoboKagaku2 As Decimal, ByVal RiekiTsumitateGaku2 As Decimal, ByVal BokaShisanGaku2 As Decimal, ByVal ShutokuZaisanZanGaku2 As Decimal, ByVal ShushiChokaGaku As Decimal, ByVal JikaHyokasonGaku As Decimal, ByVal JikaHyokaekiGaku As Decimal, ByVal Zaisanzangaku As Decimal, ByVal BokaJunshisanGaku As Decimal, ByVal ToshoChoseiZaisanzangaku As Decimal, ByVal RuisekiEkikinSanyuGau2 As Decimal, ByVal RuisekiSonkinSanyuGau2 As Decimal, ByVal ToshoZaisanzangaku As Decimal, ByVal ToshoZaisanzangakuKbn As Boolean, ByVal TokiShishutsuGaku As Decimal, ByVal SonkiFusannyuGaku As Decimal, ByVal TokiYoninGaku As Decimal, ByVal TokiMokutekiShishutsuGaku As Decimal, ByVal TokiJisshiJigyoShunyuGaku As Decimal, ByVal EkikiFusannyuGaku As Decimal, ByVal TokiKasanGaku As Decimal, ByVal JisshiJigyoShunyuGaku As Decimal, ByVal Sashihiki As Decimal, ByVal TokiSonkinFusannyuGaku As Decimal, ByVal TokiEkikinFusannyuGaku As Decimal, ByVal KimatsuZaisanzangaku As Decimal, ByVal IkoDate3 As Date, ByVal ShisanChoboKagaku3 As Decimal, ByVal FusaiChoboKagaku3 As Decimal, ByVal RiekiTsumitateGaku3 As Decimal, ByVal BokaShisanGaku3 As Decimal, ByVal MisaiCalcShutokuGaku As Decimal, ByVal MisaiCalcBokaShisanGaku As Decimal, ByVal MisaiCalcShutokuMisaiGaku As Decimal, ByVal RuisekiEkikinSanyuGaku3 As Decimal, ByVal RuisekiSonkinSanyuGaku3 As Decimal, ByVal GyoyoMisaiCalcJisshiDateFrom As Date, ByVal GyoyoMisaiCalcJisshiDateTo As Date, ByVal GyoyoMisaiCalcShisanMisaiGaku As Decimal, ByVal GyoyoMisaiCalcShisanMisaiGakuKbn As Boolean, ByVal GyoyoMisaiCalcTokiShisanShutokuGaku As Decimal, ByVal GyoyoMisaiCalcTokiEkikinSannyuGaku As Decimal, ByVal GyoyoMisaiCalcTokiEkikinSannyuGakuKbn As Boolean, ByVal GyoyoMisaiCalcKimatsuShutokuGaku As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB14x09Row
            ' NewRow gives a detached row that already has this table's schema and column
            ' defaults, so values can be set before the row joins Rows.
            Dim rowM_HtsB14x09Row As M_HtsB14x09Row = CType(Me.NewRow,M_HtsB14x09Row)
            ' The array is assigned by position, so its order must match the order of the table's
            ' columns exactly; for example, swapping IkoDate1 and ShisanChoboKagaku1 here would
            ' try to put a Date into a Decimal column and fail the conversion.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, IkoDate1, ShisanChoboKagaku1, FusaiChoboKagaku1, RiekiTsumitateGaku1, BokaShisanGaku1, ShutokuZaisanZanGaku1, RuisekiEkikinSannyuGau1, RuisekiSonkinSannyuGau1, IkoDate2, ShisanChoboKagaku2, FusaiChoboKagaku2, RiekiTsumitateGaku2, BokaShisanGaku2, ShutokuZaisanZanGaku2, ShushiChokaGaku, JikaHyokasonGaku, JikaHyokaekiGaku, Zaisanzangaku, BokaJunshisanGaku, ToshoChoseiZaisanzangaku, RuisekiEkikinSanyuGau2, RuisekiSonkinSanyuGau2, ToshoZaisanzangaku, ToshoZaisanzangakuKbn, TokiShishutsuGaku, SonkiFusannyuGaku, TokiYoninGaku, TokiMokutekiShishutsuGaku, TokiJisshiJigyoShunyuGaku, EkikiFusannyuGaku, TokiKasanGaku, JisshiJigyoShunyuGaku, Sashihiki, TokiSonkinFusannyuGaku, TokiEkikinFusannyuGaku, KimatsuZaisanzangaku, IkoDate3, ShisanChoboKagaku3, FusaiChoboKagaku3, RiekiTsumitateGaku3, BokaShisanGaku3, MisaiCalcShutokuGaku, MisaiCalcBokaShisanGaku, MisaiCalcShutokuMisaiGaku, RuisekiEkikinSanyuGaku3, RuisekiSonkinSanyuGaku3, GyoyoMisaiCalcJisshiDateFrom, GyoyoMisaiCalcJisshiDateTo, GyoyoMisaiCalcShisanMisaiGaku, GyoyoMisaiCalcShisanMisaiGakuKbn, GyoyoMisaiCalcTokiShisanShutokuGaku, GyoyoMisaiCalcTokiEkikinSannyuGaku, GyoyoMisaiCalcTokiEkikinSannyuGakuKbn, GyoyoMisaiCalcKimatsuShutokuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray writes all values at once; an array longer than the column count
            ' is rejected, and a value that cannot be converted to its column's type throws,
            ' leaving the row detached.
            rowM_HtsB14x09Row.ItemArray = columnValuesArray
            ' The row is added only after every value is set, so key and constraint checks see the
            ' finished row; if Add throws, for instance on a duplicate JimushoID and NaibuID pair
            ' under a primary key, the row is not in the table.
            Me.Rows.Add(rowM_HtsB14x09Row)
            Return rowM_HtsB14x09Row
        End Function
        
        ''' <summary>
        ''' Looks up one row by its two key values and returns Nothing when no row matches, because
        ''' CType of Nothing to the row type is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB14x09Row
            ' Rows.Find matches the values against the table's PrimaryKey columns in order and
            ' throws MissingPrimaryKeyException if no primary key is set; with a key of JimushoID
            ' then NaibuID, the pair "X" and 3 finds only the row whose JimushoID is "X" and whose
            ' NaibuID is 3.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB14x09Row)
        End Function
        
        ''' <summary>
        ''' Returns a new table of this type with the same structure but no rows, and with its
        ''' column fields bound to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance obtained through
            ' CreateInstance, which is why the cast to M_HtsB14x09DataTable succeeds.
            Dim cln As M_HtsB14x09DataTable = CType(MyBase.Clone,M_HtsB14x09DataTable)
            ' The clone's columns are new objects, so InitVars must rebind its fields to them;
            ' without this call the clone's Column properties would not return the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by base-class operations such as Clone to make the new instance; returning a
        ''' plain DataTable here would make the cast in Clone throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB14x09DataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column found by exact name in MyBase.Columns; it must run
        ''' after those columns exist, and each assignment stands alone, so their order here does
        ''' not matter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' A name that is not found in the collection gives Nothing rather than an error, so a
            ' schema without JimushoID leaves this field, and JimushoIDColumn, as Nothing.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnIkoDate1 = MyBase.Columns("IkoDate1")
            Me.columnShisanChoboKagaku1 = MyBase.Columns("ShisanChoboKagaku1")
            Me.columnFusaiChoboKagaku1 = MyBase.Columns("FusaiChoboKagaku1")
            Me.columnRiekiTsumitateGaku1 = MyBase.Columns("RiekiTsumitateGaku1")
            Me.columnBokaShisanGaku1 = MyBase.Columns("BokaShisanGaku1")
            Me.columnShutokuZaisanZanGaku1 = MyBase.Columns("ShutokuZaisanZanGaku1")
            Me.columnRuisekiEkikinSannyuGau1 = MyBase.Columns("RuisekiEkikinSannyuGau1")
            Me.columnRuisekiSonkinSannyuGau1 = MyBase.Columns("RuisekiSonkinSannyuGau1")
            Me.columnIkoDate2 = MyBase.Columns("IkoDate2")
            Me.columnShisanChoboKagaku2 = MyBase.Columns("ShisanChoboKagaku2")
            Me.columnFusaiChoboKagaku2 = MyBase.Columns("FusaiChoboKagaku2")
            Me.columnRiekiTsumitateGaku2 = MyBase.Columns("RiekiTsumitateGaku2")
            Me.columnBokaShisanGaku2 = MyBase.Columns("BokaShisanGaku2")
            Me.columnShutokuZaisanZanGaku2 = MyBase.Columns("ShutokuZaisanZanGaku2")
            Me.columnShushiChokaGaku = MyBase.Columns("ShushiChokaGaku")
            Me.columnJikaHyokasonGaku = MyBase.Columns("JikaHyokasonGaku")
            Me.columnJikaHyokaekiGaku = MyBase.Columns("JikaHyokaekiGaku")
            Me.columnZaisanzangaku = MyBase.Columns("Zaisanzangaku")
            Me.columnBokaJunshisanGaku = MyBase.Columns("BokaJunshisanGaku")
            Me.columnToshoChoseiZaisanzangaku = MyBase.Columns("ToshoChoseiZaisanzangaku")
            Me.columnRuisekiEkikinSanyuGau2 = MyBase.Columns("RuisekiEkikinSanyuGau2")
            Me.columnRuisekiSonkinSanyuGau2 = MyBase.Columns("RuisekiSonkinSanyuGau2")
            Me.columnToshoZaisanzangaku = MyBase.Columns("ToshoZaisanzangaku")
            Me.columnToshoZaisanzangakuKbn = MyBase.Columns("ToshoZaisanzangakuKbn")
            Me.columnTokiShishutsuGaku = MyBase.Columns("TokiShishutsuGaku")
            Me.columnSonkiFusannyuGaku = MyBase.Columns("SonkiFusannyuGaku")
            Me.columnTokiYoninGaku = MyBase.Columns("TokiYoninGaku")
            Me.columnTokiMokutekiShishutsuGaku = MyBase.Columns("TokiMokutekiShishutsuGaku")
            Me.columnTokiJisshiJigyoShunyuGaku = MyBase.Columns("TokiJisshiJigyoShunyuGaku")
            Me.columnEkikiFusannyuGaku = MyBase.Columns("EkikiFusannyuGaku")
            Me.columnTokiKasanGaku = MyBase.Columns("TokiKasanGaku")
            Me.columnJisshiJigyoShunyuGaku = MyBase.Columns("JisshiJigyoShunyuGaku")
            Me.columnSashihiki = MyBase.Columns("Sashihiki")
            Me.columnTokiSonkinFusannyuGaku = MyBase.Columns("TokiSonkinFusannyuGaku")
            Me.columnTokiEkikinFusannyuGaku = MyBase.Columns("TokiEkikinFusannyuGaku")
            Me.columnKimatsuZaisanzangaku = MyBase.Columns("KimatsuZaisanzangaku")
            Me.columnIkoDate3 = MyBase.Columns("IkoDate3")
            Me.columnShisanChoboKagaku3 = MyBase.Columns("ShisanChoboKagaku3")
            Me.columnFusaiChoboKagaku3 = MyBase.Columns("FusaiChoboKagaku3")
            Me.columnRiekiTsumitateGaku3 = MyBase.Columns("RiekiTsumitateGaku3")
            Me.columnBokaShisanGaku3 = MyBase.Columns("BokaShisanGaku3")
            Me.columnMisaiCalcShutokuGaku = MyBase.Columns("MisaiCalcShutokuGaku")
            Me.columnMisaiCalcBokaShisanGaku = MyBase.Columns("MisaiCalcBokaShisanGaku")
            Me.columnMisaiCalcShutokuMisaiGaku = MyBase.Columns("MisaiCalcShutokuMisaiGaku")
            Me.columnRuisekiEkikinSanyuGaku3 = MyBase.Columns("RuisekiEkikinSanyuGaku3")
            Me.columnRuisekiSonkinSanyuGaku3 = MyBase.Columns("RuisekiSonkinSanyuGaku3")
            Me.columnGyoyoMisaiCalcJisshiDateFrom = MyBase.Columns("GyoyoMisaiCalcJisshiDateFrom")
            Me.columnGyoyoMisaiCalcJisshiDateTo = MyBase.Columns("GyoyoMisaiCalcJisshiDateTo")
            Me.columnGyoyoMisaiCalcShisanMisaiGaku = MyBase.Columns("GyoyoMisaiCalcShisanMisaiGaku")
            Me.columnGyoyoMisaiCalcShisanMisaiGakuKbn = MyBase.Columns("GyoyoMisaiCalcShisanMisaiGakuKbn")
            Me.columnGyoyoMisaiCalcTokiShisanShutokuGaku = MyBase.Columns("GyoyoMisaiCalcTokiShisanShutokuGaku")
            Me.columnGyoyoMisaiCalcTokiEkikinSannyuGaku = MyBase.Columns("GyoyoMisaiCalcTokiEkikinSannyuGaku")
            Me.columnGyoyoMisaiCalcTokiEkikinSannyuGakuKbn = MyBase.Columns("GyoyoMisaiCalcTokiEkikinSannyuGakuKbn")
            Me.columnGyoyoMisaiCalcKimatsuShutokuGaku = MyBase.Columns("GyoyoMisaiCalcKimatsuShutokuGaku")
            ' The names passed here must match the schema's column names; each name is used only
            ' for the lookup and does not rename or create a column.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

' Defines the table-level behaviour of the M_HtsY06x04x03 table inside a typed DataSet: inserting
' a fully populated row, finding a row by its JimushoID/NaibuID pair, and cloning the table's
' schema. AddM_HtsY06x04x03Row gathers its 184 arguments into one positional array and assigns it
' to a new row's ItemArray before adding the row to Rows, so argument order and the table's column
' order must stay in step. FindByJimushoIDNaibuID reads rows back through the table's primary-key
' index. Clone depends on CreateInstance to get a table of this same class, then runs InitVars,
' which fills the cached column fields by name; those fields match the table's current columns
' only after InitVars has run against them. Option Strict Off permits implicit narrowing and late
' binding here, but the conversions shown are written as explicit CType calls.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsY06x04x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsY06x04x03Row)
        
        ''' <summary>
        ''' Creates, fills and inserts one row in a single call and returns that row, now attached
        ''' to the table. The Integer, Decimal, Date and Boolean parameters are value types, so this
        ''' overload cannot store DBNull in those columns. Passing Nothing for a Date yields the
        ''' Date type's default value rather than a null. A caller that needs a null in such a
        ''' column can set it to DBNull on the returned row afterwards. DebuggerNonUserCodeAttribute
        ''' makes the debugger step over this body.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsY06x04x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShuKbn As String,  _
                    ByVal ShuName As String,  _
                    ByVal ShuAddress As String,  _
                    ByVal ShuAddressChome As String,  _
                    ByVal ShuAddressBan As String,  _
                    ByVal ShuAddressGo As String,  _
                    ByVal ShuTsuki As Integer,  _
                    ByVal ShuJugyoshaTotal As Decimal,  _
                    ByVal JimushoName1 As String,  _
                    ByVal JimushoKasho1 As Integer,  _
                    ByVal Tsuki1 As Integer,  _
                    ByVal JugyoshaTotal1 As Decimal,  _
                    ByVal JimushoName2 As String,  _
                    ByVal JimushoKasho2 As Integer,  _
                    ByVal Tsuki2 As Integer,  _
                    ByVal JugyoshaTotal2 As Decimal,  _
                    ByVal JimushoName3 As String,  _
                    ByVal JimushoKasho3 As Integer,  _
                    ByVal Tsuki3 As Integer,  _
                    ByVal JugyoshaTotal3 As Decimal,  _
                    ByVal JimushoName4 As String,  _
                    ByVal JimushoKasho4 As Integer,  _
                    ByVal Tsuki4 As Integer,  _
                    ByVal JugyoshaTotal4 As Decimal,  _
                    ByVal JimushoName5 As String,  _
                    ByVal JimushoKasho5 As Integer,  _
                    ByVal Tsuki5 As Integer,  _
                    ByVal JugyoshaTotal5 As Decimal,  _
                    ByVal JimushoName6 As String,  _
                    ByVal JimushoKasho6 As Integer,  _
                    ByVal Tsuki6 As Integer,  _
                    ByVal JugyoshaTotal6 As Decimal,  _
                    ByVal JimushoName7 As String,  _
                    ByVal JimushoKasho7 As Integer,  _
                    ByVal Tsuki7 As Integer,  _
                    ByVal JugyoshaTotal7 As Decimal,  _
                    ByVal JimushoName8 As String,  _
                    ByVal JimushoKasho8 As Integer,  _
                    ByVal Tsuki8 As Integer,  _
                    ByVal JugyoshaTotal8 As Decimal,  _
                    ByVal JimushoName9 As String,  _
                    ByVal JimushoKasho9 As Integer,  _
                    ByVal Tsuki9 As Integer,  _
                    ByVal JugyoshaTotal9 As Decimal,  _
                    ByVal JimushoName10 As String,  _
                    ByVal JimushoKasho10 As Integer,  _
                    ByVal Tsuki10 As Integer,  _
                    ByVal JugyoshaTotal10 As Decimal,  _
                    ByVal JimushoName11 As String,  _
                    ByVal JimushoKasho11 As Integer,  _
                    ByVal Tsuki11 As Integer,  _
                    ByVal JugyoshaTotal11 As Decimal,  _
                    ByVal JimushoName12 As String,  _
                    ByVal JimushoKasho12 As Integer,  _
                    ByVal Tsuki12 As Integer,  _
                    ByVal JugyoshaTotal12 As Decimal,  _
                    ByVal JimushoName13 As String,  _
                    ByVal JimushoKasho13 As Integer,  _
                    ByVal Tsuki13 As Integer,  _
                    ByVal JugyoshaTotal13 As Decimal,  _
                    ByVal JimushoName14 As String,  _
                    ByVal JimushoKasho14 As Integer,  _
                    ByVal Tsuki14 As Integer,  _
                    ByVal JugyoshaTotal14 As Decimal,  _
                    ByVal JimushoName15 As String,  _
                    ByVal JimushoKasho15 As Integer,  _
                    ByVal Tsuki15 As Integer,  _
                    ByVal JugyoshaTotal15 As Decimal,  _
                    ByVal JimushoName16 As String,  _
                    ByVal JimushoKasho16 As Integer,  _
                    ByVal Tsuki16 As Integer,  _
                    ByVal JugyoshaTotal16 As Decimal,  _
                    ByVal JimushoName17 As String,  _
                    ByVal JimushoKasho17 As Integer,  _
                    ByVal Tsuki17 As Integer,  _
                    ByVal JugyoshaTotal17 As Decimal,  _
                    ByVal JimushoName18 As String,  _
                    ByVal JimushoKasho18 As Integer,  _
                    ByVal Tsuki18 As Integer,  _
                    ByVal JugyoshaTotal18 As Decimal,  _
                    ByVal JimushoName19 As String,  _
                    ByVal JimushoKasho19 As Integer,  _
                    ByVal Tsuki19 As Integer,  _
                    ByVal JugyoshaTotal19 As Decimal,  _
                    ByVal JimushoName20 As String,  _
                    ByVal JimushoKasho20 As Integer,  _
                    ByVal Tsuki20 As Integer,  _
                    ByVal JugyoshaTotal20 As Decimal,  _
                    ByVal JimushoName21 As String,  _
                    ByVal JimushoKasho21 As Integer,  _
                    ByVal Tsuki21 As Integer,  _
                    ByVal JugyoshaTotal21 As Decimal,  _
                    ByVal JimushoName22 As String,  _
                    ByVal JimushoKasho22 As Integer,  _
                    ByVal Tsuki22 As Integer,  _
                    ByVal JugyoshaTotal22 As Decimal,  _
                    ByVal JimushoName23 As String,  _
                    ByVal JimushoKasho23 As Integer,  _
                    ByVal Tsuki23 As Integer,  _
                    ByVal JugyoshaTotal23 As Decimal,  _
                    ByVal JugyoshaSumTotal As Decimal,  _
                    ByVal JuName As String,  _
                    ByVal JuJimushoKasho As Integer,  _
                    ByVal JuKbn As String,  _
                    ByVal JuAddress As String,  _
                    ByVal JuAddressSub As String,  _
                    ByVal SecchiDate As Date,  _
                    ByVal SecchiName As String,  _
                    ByVal SecchiAddress As String,  _
                    ByVal HaishiDate As Date,  _
                    ByVal HaishiName As String,  _
                    ByVal HaishiAddress As String,  _
                    ByVal OldDate As Date,  _
                    ByVal OldTsuki As Integer,  _
                    ByVal OldName As String,  _
                    ByVal OldAddress As String,  _
                    ByVal SpecialShuOverNengaku As Decimal,  _
                    ByVal SpecialShuOverNengakuKbn As Boolean,  _
                    ByVal SpecialShuOverTsukiUp As Integer,  _
                    ByVal SpecialShuOverCalcUp As Decimal,  _
                    ByVal SpecialShuOverCalcUpKbn As Boolean,  _
                    ByVal SpecialShuOverTsukiDown As Integer,  _
                    ByVal SpecialShuOverCalcDown As Decimal,  _
                    ByVal SpecialShuOverCalcDownKbn As Boolean,  _
                    ByVal SpecialShuUnderNengaku As Decimal,  _
                    ByVal SpecialShuUnderNengakuKbn As Boolean,  _
                    ByVal SpecialShuUnderTsukiUp As Integer,  _
                    ByVal SpecialShuUnderCalcUp As Decimal,  _
                    ByVal SpecialShuUnderCalcUpKbn As Boolean,  _
                    ByVal SpecialShuUnderTsukiDown As Integer,  _
                    ByVal SpecialShuUnderCalcDown As Decimal,  _
                    ByVal SpecialShuUnderCalcDownKbn As Boolean,  _
                    ByVal SpecialJuOverNengaku As Decimal,  _
                    ByVal SpecialJuOverNengakuKbn As Boolean,  _
                    ByVal SpecialJuOverTsukiUp As Integer,  _
                    ByVal SpecialJuOverKuUp As Integer,  _
                    ByVal SpecialJuOverCalcUp As Decimal,  _
                    ByVal SpecialJuOverCalcUpKbn As Boolean,  _
                    ByVal SpecialJuOverTsukiDown As Integer,  _
                    ByVal SpecialJuOverKuDown As Integer,  _
                    ByVal SpecialJuOverCalcDown As Decimal,  _
                    ByVal SpecialJuOverCalcDownKbn As Boolean,  _
                    ByVal SpecialJuUnderNengaku As Decimal,  _
                    ByVal SpecialJuUnderNengakuKbn As Boolean,  _
                    ByVal SpecialJuUnderTsukiUp As Integer,  _
                    ByVal SpecialJuUnderKuUp As Integer,  _
                    ByVal SpecialJuUnderCalcUp As Decimal,  _
                    ByVal SpecialJuUnderCalcUpKbn As Boolean,  _
                    ByVal SpecialJuUnderTsukiDown As Integer,  _
                    ByVal SpecialJuUnderKuDown As Integer,  _
                    ByVal SpecialJuUnderCalcDown As Decimal,  _
                    ByVal SpecialJuUnderCalcDownKbn As Boolean,  _
                    ByVal OtherDofukenNengaku As Decimal,  _
                    ByVal OtherDofukenNengakuKbn As Boolean,  _
                    ByVal OtherDofukenTsuki As Integer,  _
                    ByVal OtherDofukenCalc As Decimal,  _
                    ByVal OtherDofukenCalcKbn As Boolean,  _
                    ByVal OtherSpecialOverNengaku As Decimal,  _
                    ByVal OtherSpecialOverNengakuKbn As Boolean,  _
                    ByVal OtherSpecialOverTsukiUp As Integer,  _
                    ByVal OtherSpecialOverKuUp As Integer,  _
                    ByVal OtherSpecialOverCalcUp As Decimal,  _
                    ByVal OtherSpecialOverCalcUpKbn As Boolean,  _
                    ByVal OtherSpecialOverTsukiDown As Integer,  _
                    ByVal OtherSpecialOverKuDown As Integer,  _
                    ByVal OtherSpecialOverCalcDown As Decimal,  _
                    ByVal OtherSpecialOverCalcDownKbn As Boolean,  _
                    ByVal OtherSpecialUnderNengaku As Decimal,  _
                    ByVal OtherSpecialUnderNengakuKbn As Boolean,  _
                    ByVal OtherSpecialUnderTsukiUp As Integer,  _
                    ByVal OtherSpecialUnderKuUp As Integer,  _
                    ByVal OtherSpecialUnderCalcUp As Decimal,  _
                    ByVal OtherSpecialUnderCalcUpKbn As Boolean,  _
                    ByVal OtherSpecialUnderTsukiDown As Integer,  _
                    ByVal OtherSpecialUnderKuDown As Integer,  _
                    ByVal OtherSpecialUnderCalcDown As Decimal,  _
                    ByVal OtherSpecialUnderCalcDownKbn As Boolean,  _
                    ByVal KintowariGaku As Decimal,  _
                    ByVal Biko As String,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsY06x04x03Row
            ' NewRow gives a detached row that carries the table's columns and their default
            ' values. The row stays outside Rows, and so outside any key or uniqueness checks,
            ' until the Add below. The CType throws InvalidCastException if the table produces
            ' rows of any class other than M_HtsY06x04x03Row.
            Dim rowM_HtsY06x04x03Row As M_HtsY06x04x03Row = CType(Me.NewRow,M_HtsY06x04x03Row)
            ' Values are matched to columns by position, not by name. Element 0 goes to JimushoID,
            ' element 1 to NaibuID, and so on through element 183, which goes to LastUpdateTime.
            ' If a column is inserted into or removed from the table without the same change here,
            ' every later value shifts by one. The shift raises no error wherever types happen to
            ' fit. For example, swapping the adjacent Integer columns JimushoKasho1 and Tsuki1
            ' stores each value in the other's column silently.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShuKbn, ShuName, ShuAddress, ShuAddressChome, ShuAddressBan, ShuAddressGo, ShuTsuki, ShuJugyoshaTotal, JimushoName1, JimushoKasho1, Tsuki1, JugyoshaTotal1, JimushoName2, JimushoKasho2, Tsuki2, JugyoshaTotal2, JimushoName3, JimushoKasho3, Tsuki3, JugyoshaTotal3, JimushoName4, JimushoKasho4, Tsuki4, JugyoshaTotal4, JimushoName5, JimushoKasho5, Tsuki5, JugyoshaTotal5, JimushoName6, JimushoKasho6, Tsuki6, JugyoshaTotal6, JimushoName7, JimushoKasho7, Tsuki7, JugyoshaTotal7, JimushoName8, JimushoKasho8, Tsuki8, JugyoshaTotal8, JimushoName9, JimushoKasho9, Tsuki9, JugyoshaTotal9, JimushoName10, JimushoKasho10, Tsuki10, JugyoshaTotal10, JimushoName11, JimushoKasho11, Tsuki11, JugyoshaTotal11, JimushoName12, JimushoKasho12, Tsuki12, JugyoshaTotal12, JimushoName13, JimushoKasho13, Tsuki13, JugyoshaTotal13, JimushoName14, JimushoKasho14, Tsuki14, JugyoshaTotal14, JimushoName15, JimushoKasho15, Tsuki15, JugyoshaTotal15, JimushoName16, JimushoKasho16, Tsuki16, JugyoshaTotal16, JimushoName17, JimushoKasho17, Tsuki17, JugyoshaTotal17, JimushoName18, JimushoKasho18, Tsuki18, JugyoshaTotal18, JimushoName19, JimushoKasho19, Tsuki19, JugyoshaTotal19, JimushoName20, JimushoKasho20, Tsuki20, JugyoshaTotal20, JimushoName21, JimushoKasho21, Tsuki21, JugyoshaTotal21, JimushoName22, JimushoKasho22, Tsuki22, JugyoshaTotal22, JimushoName23, JimushoKasho23, Tsuki23, JugyoshaTotal23, JugyoshaSumTotal, JuName, JuJimushoKasho, JuKbn, JuAddress, JuAddressSub, SecchiDate, SecchiName, SecchiAddress, HaishiDate, HaishiName, HaishiAddress, OldDate, OldTsuki, OldName, OldAddress, SpecialShuOverNengaku, SpecialShuOverNengakuKbn, SpecialShuOverTsukiUp, SpecialShuOverCalcUp, SpecialShuOverCalcUpKbn, SpecialShuOverTsukiDown, SpecialShuOverCalcDown, SpecialShuOverCalcDownKbn, SpecialShuUnderNengaku, SpecialShuUnderNengakuKbn, SpecialShuUnderTsukiUp, SpecialShuUnderCalcUp, SpecialShuUnderCalcUpKbn, SpecialShuUnderTsukiDown, SpecialShuUnderCalcDown, SpecialShuUnderCalcDownKbn, SpecialJuOverNengaku, SpecialJuOverNengakuKbn, SpecialJuOverTsukiUp, SpecialJuOverKuUp, SpecialJuOverCalcUp, SpecialJuOverCalcUpKbn, SpecialJuOverTsukiDown, SpecialJuOverKuDown, SpecialJuOverCalcDown, SpecialJuOverCalcDownKbn, SpecialJuUnderNengaku, SpecialJuUnderNengakuKbn, SpecialJuUnderTsukiUp, SpecialJuUnderKuUp, SpecialJuUnderCalcUp, SpecialJuUnderCalcUpKbn, SpecialJuUnderTsukiDown, SpecialJuUnderKuDown, SpecialJuUnderCalcDown, SpecialJuUnderCalcDownKbn, OtherDofukenNengaku, OtherDofukenNengakuKbn, OtherDofukenTsuki, OtherDofukenCalc, OtherDofukenCalcKbn, OtherSpecialOverNengaku, OtherSpecialOverNengakuKbn, OtherSpecialOverTsukiUp, OtherSpecialOverKuUp, OtherSpecialOverCalcUp, OtherSpecialOverCalcUpKbn, OtherSpecialOverTsukiDown, OtherSpecialOverKuDown, OtherSpecialOverCalcDown, OtherSpecialOverCalcDownKbn, OtherSpecialUnderNengaku, OtherSpecialUnderNengakuKbn, OtherSpecialUnderTsukiUp, OtherSpecialUnderKuUp, OtherSpecialUnderCalcUp, OtherSpecialUnderCalcUpKbn, OtherSpecialUnderTsukiDown, OtherSpecialUnderKuDown, OtherSpecialUnderCalcDown, OtherSpecialUnderCalcDownKbn, KintowariGaku, Biko, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' ItemArray writes each element into the column at the same index. It throws
            ' ArgumentException when the array has more elements than the table has columns, or
            ' when a value cannot be converted to its column's type. If that happens, the row is
            ' never added, because the Add comes after this line.
            rowM_HtsY06x04x03Row.ItemArray = columnValuesArray
            ' Adding puts the row into the Added state and applies the table's constraints. If the
            ' primary key is the JimushoID/NaibuID pair that FindByJimushoIDNaibuID searches on, a
            ' second row with the same pair throws ConstraintException while constraints are
            ' enforced. A DBNull in a column that disallows nulls throws NoNullAllowedException.
            Me.Rows.Add(rowM_HtsY06x04x03Row)
            ' The returned object is the same row that now sits in Rows, not a copy. Edits made to
            ' it before AcceptChanges leave its state as Added. Those edits therefore become part
            ' of the pending insert rather than a separate modification.
            Return rowM_HtsY06x04x03Row
        End Function
        
        ''' <summary>
        ''' Looks up one row through the table's primary-key index instead of scanning Rows. For
        ''' example, FindByJimushoIDNaibuID("A1", 7) builds the key {"A1", 7} and returns the row
        ''' whose JimushoID is "A1" and NaibuID is 7. It returns Nothing when no row has that pair,
        ''' so callers must test the result before using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsY06x04x03Row
            ' Rows.Find throws MissingPrimaryKeyException when the table has no primary key. It
            ' throws ArgumentException when the key array's length differs from the number of key
            ' columns. The array's order must match the order of the PrimaryKey columns: JimushoID
            ' first, NaibuID second. When nothing matches, Find returns Nothing, and CType of
            ' Nothing is Nothing, so no cast error occurs on a miss.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsY06x04x03Row)
        End Function
        
        ''' <summary>
        ''' Produces a table with the same columns and constraints but no rows. The result is typed
        ''' as this table class, so its column fields and typed members work on the copy as they do
        ''' on the original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains its new table from CreateInstance, which returns an
            ' M_HtsY06x04x03DataTable, and then copies the schema into it. That is why this CType
            ' succeeds. If CreateInstance were not overridden, this cast would fail.
            Dim cln As M_HtsY06x04x03DataTable = CType(MyBase.Clone,M_HtsY06x04x03DataTable)
            ' Points the clone's column fields at the column objects the clone actually holds,
            ' looked up by name. Without this step, the fields would not refer to the clone's own
            ' columns. Typed access on the clone would then fail or touch the wrong objects.
            cln.InitVars
            ' The override must return DataTable, so a caller that wants the typed table has to
            ' cast the result back to M_HtsY06x04x03DataTable.
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a fresh, empty table of the same class, as it
        ''' does inside Clone. The base class then fills in the schema, so this override only has to
        ''' create the instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The new instance is returned empty. Any columns, keys and rows come from the caller
            ' that requested it, such as the base Clone.
            Return New M_HtsY06x04x03DataTable()
        End Function
        
        ''' <summary>
        ''' Caches each DataColumn of this table in its matching column field, looking each one up
        ''' by its exact column name. Columns(name) returns Nothing for a name the table does not
        ''' contain. A renamed or missing column therefore leaves its field as Nothing, and the
        ''' failure shows up only when that field is first used, not here. This must run again
        ''' whenever the table's column objects are replaced, which is why Clone calls it on the
        ''' copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' JimushoID and NaibuID are the two columns whose values FindByJimushoIDNaibuID passes
            ' to Rows.Find, in this order.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShuKbn = MyBase.Columns("ShuKbn")
            Me.columnShuName = MyBase.Columns("ShuName")
            Me.columnShuAddress = MyBase.Columns("ShuAddress")
            Me.columnShuAddressChome = MyBase.Columns("ShuAddressChome")
            Me.columnShuAddressBan = MyBase.Columns("ShuAddressBan")
            Me.columnShuAddressGo = MyBase.Columns("ShuAddressGo")
            Me.columnShuTsuki = MyBase.Columns("ShuTsuki")
            Me.columnShuJugyoshaTotal = MyBase.Columns("ShuJugyoshaTotal")
            ' From here to JugyoshaTotal23, the columns come in groups of four: JimushoName,
            ' JimushoKasho, Tsuki and JugyoshaTotal, numbered 1 to 23. They appear in the same
            ' order as AddM_HtsY06x04x03Row's arguments and array. Adding a 24th group means
            ' changing that method's parameters and array as well as this list.
            Me.columnJimushoName1 = MyBase.Columns("JimushoName1")
            Me.columnJimushoKasho1 = MyBase.Columns("JimushoKasho1")
            Me.columnTsuki1 = MyBase.Columns("Tsuki1")
            Me.columnJugyoshaTotal1 = MyBase.Columns("JugyoshaTotal1")
            Me.columnJimushoName2 = MyBase.Columns("JimushoName2")
            Me.columnJimushoKasho2 = MyBase.Columns("JimushoKasho2")
            Me.columnTsuki2 = MyBase.Columns("Tsuki2")
            Me.columnJugyoshaTotal2 = MyBase.Columns("JugyoshaTotal2")
            Me.columnJimushoName3 = MyBase.Columns("JimushoName3")
            Me.columnJimushoKasho3 = MyBase.Columns("JimushoKasho3")
            Me.columnTsuki3 = MyBase.Columns("Tsuki3")
            Me.columnJugyoshaTotal3 = MyBase.Columns("JugyoshaTotal3")
            Me.columnJimushoName4 = MyBase.Columns("JimushoName4")
            Me.columnJimushoKasho4 = MyBase.Columns("JimushoKasho4")
            Me.columnTsuki4 = MyBase.Columns("Tsuki4")
            Me.columnJugyoshaTotal4 = MyBase.Columns("JugyoshaTotal4")
            Me.columnJimushoName5 = MyBase.Columns("JimushoName5")
            Me.columnJimushoKasho5 = MyBase.Columns("JimushoKasho5")
            Me.columnTsuki5 = MyBase.Columns("Tsuki5")
            Me.columnJugyoshaTotal5 = MyBase.Columns("JugyoshaTotal5")
            Me.columnJimushoName6 = MyBase.Columns("JimushoName6")
            Me.columnJimushoKasho6 = MyBase.Columns("JimushoKasho6")
            Me.columnTsuki6 = MyBase.Columns("Tsuki6")
            Me.columnJugyoshaTotal6 = MyBase.Columns("JugyoshaTotal6")
            Me.columnJimushoName7 = MyBase.Columns("JimushoName7")
            Me.columnJimushoKasho7 = MyBase.Columns("JimushoKasho7")
            Me.columnTsuki7 = MyBase.Columns("Tsuki7")
            Me.columnJugyoshaTotal7 = MyBase.Columns("JugyoshaTotal7")
            Me.columnJimushoName8 = MyBase.Columns("JimushoName8")
            Me.columnJimushoKasho8 = MyBase.Columns("JimushoKasho8")
            Me.columnTsuki8 = MyBase.Columns("Tsuki8")
            Me.columnJugyoshaTotal8 = MyBase.Columns("JugyoshaTotal8")
            Me.columnJimushoName9 = MyBase.Columns("JimushoName9")
            Me.columnJimushoKasho9 = MyBase.Columns("JimushoKasho9")
            Me.columnTsuki9 = MyBase.Columns("Tsuki9")
            Me.columnJugyoshaTotal9 = MyBase.Columns("JugyoshaTotal9")
            Me.columnJimushoName10 = MyBase.Columns("JimushoName10")
            Me.columnJimushoKasho10 = MyBase.Columns("JimushoKasho10")
            Me.columnTsuki10 = MyBase.Columns("Tsuki10")
            Me.columnJugyoshaTotal10 = MyBase.Columns("JugyoshaTotal10")
            Me.columnJimushoName11 = MyBase.Columns("JimushoName11")
            Me.columnJimushoKasho11 = MyBase.Columns("JimushoKasho11")
            Me.columnTsuki11 = MyBase.Columns("Tsuki11")
            Me.columnJugyoshaTotal11 = MyBase.Columns("JugyoshaTotal11")
            Me.columnJimushoName12 = MyBase.Columns("JimushoName12")
            Me.columnJimushoKasho12 = MyBase.Columns("JimushoKasho12")
            Me.columnTsuki12 = MyBase.Columns("Tsuki12")
            Me.columnJugyoshaTotal12 = MyBase.Columns("JugyoshaTotal12")
            Me.columnJimushoName13 = MyBase.Columns("JimushoName13")
            Me.columnJimushoKasho13 = MyBase.Columns("JimushoKasho13")
            Me.columnTsuki13 = MyBase.Columns("Tsuki13")
            Me.columnJugyoshaTotal13 = MyBase.Columns("JugyoshaTotal13")
            Me.columnJimushoName14 = MyBase.Columns("JimushoName14")
            Me.columnJimushoKasho14 = MyBase.Columns("JimushoKasho14")
            Me.columnTsuki14 = MyBase.Columns("Tsuki14")
            Me.columnJugyoshaTotal14 = MyBase.Columns("JugyoshaTotal14")
            Me.columnJimushoName15 = MyBase.Columns("JimushoName15")
            Me.columnJimushoKasho15 = MyBase.Columns("JimushoKasho15")
            Me.columnTsuki15 = MyBase.Columns("Tsuki15")
            Me.columnJugyoshaTotal15 = MyBase.Columns("JugyoshaTotal15")
            Me.columnJimushoName16 = MyBase.Columns("JimushoName16")
            Me.columnJimushoKasho16 = MyBase.Columns("JimushoKasho16")
            Me.columnTsuki16 = MyBase.Columns("Tsuki16")
            Me.columnJugyoshaTotal16 = MyBase.Columns("JugyoshaTotal16")
            Me.columnJimushoName17 = MyBase.Columns("JimushoName17")
            Me.columnJimushoKasho17 = MyBase.Columns("JimushoKasho17")
            Me.columnTsuki17 = MyBase.Columns("Tsuki17")
            Me.columnJugyoshaTotal17 = MyBase.Columns("JugyoshaTotal17")
            Me.columnJimushoName18 = MyBase.Columns("JimushoName18")
            Me.columnJimushoKasho18 = MyBase.Columns("JimushoKasho18")
            Me.columnTsuki18 = MyBase.Columns("Tsuki18")
            Me.columnJugyoshaTotal18 = MyBase.Columns("JugyoshaTotal18")
            Me.columnJimushoName19 = MyBase.Columns("JimushoName19")
            Me.columnJimushoKasho19 = MyBase.Columns("JimushoKasho19")
            Me.columnTsuki19 = MyBase.Columns("Tsuki19")
            Me.columnJugyoshaTotal19 = MyBase.Columns("JugyoshaTotal19")
            Me.columnJimushoName20 = MyBase.Columns("JimushoName20")
            Me.columnJimushoKasho20 = MyBase.Columns("JimushoKasho20")
            Me.columnTsuki20 = MyBase.Columns("Tsuki20")
            Me.columnJugyoshaTotal20 = MyBase.Columns("JugyoshaTotal20")
            Me.columnJimushoName21 = MyBase.Columns("JimushoName21")
            Me.columnJimushoKasho21 = MyBase.Columns("JimushoKasho21")
            Me.columnTsuki21 = MyBase.Columns("Tsuki21")
            Me.columnJugyoshaTotal21 = MyBase.Columns("JugyoshaTotal21")
            Me.columnJimushoName22 = MyBase.Columns("JimushoName22")
            Me.columnJimushoKasho22 = MyBase.Columns("JimushoKasho22")
            Me.columnTsuki22 = MyBase.Columns("Tsuki22")
            Me.columnJugyoshaTotal22 = MyBase.Columns("JugyoshaTotal22")
            Me.columnJimushoName23 = MyBase.Columns("JimushoName23")
            Me.columnJimushoKasho23 = MyBase.Columns("JimushoKasho23")
            Me.columnTsuki23 = MyBase.Columns("Tsuki23")
            Me.columnJugyoshaTotal23 = MyBase.Columns("JugyoshaTotal23")
            ' JugyoshaSumTotal is an ordinary stored column, filled from its own argument in
            ' AddM_HtsY06x04x03Row. No code in this table adds up JugyoshaTotal1 to
            ' JugyoshaTotal23 into it, so keeping it consistent with them is up to the caller.
            Me.columnJugyoshaSumTotal = MyBase.Columns("JugyoshaSumTotal")
            ' The five Ju columns follow the numbered groups. JuJimushoKasho is an Integer like
            ' the numbered JimushoKasho columns, while JuKbn is a String.
            Me.columnJuName = MyBase.Columns("JuName")
            Me.columnJuJimushoKasho = MyBase.Columns("JuJimushoKasho")
            Me.columnJuKbn = MyBase.Columns("JuKbn")
            Me.columnJuAddress = MyBase.Columns("JuAddress")
            Me.columnJuAddressSub = MyBase.Columns("JuAddressSub")
            ' SecchiDate, HaishiDate and OldDate are Date columns. Through AddM_HtsY06x04x03Row
            ' they always receive a Date value, never DBNull.
            Me.columnSecchiDate = MyBase.Columns("SecchiDate")
            Me.columnSecchiName = MyBase.Columns("SecchiName")
            Me.columnSecchiAddress = MyBase.Columns("SecchiAddress")
            Me.columnHaishiDate = MyBase.Columns("HaishiDate")
            Me.columnHaishiName = MyBase.Columns("HaishiName")
            Me.columnHaishiAddress = MyBase.Columns("HaishiAddress")
            ' The Old block has four columns rather than three, because it adds OldTsuki, an
            ' Integer, between OldDate and OldName.
            Me.columnOldDate = MyBase.Columns("OldDate")
            Me.columnOldTsuki = MyBase.Columns("OldTsuki")
            Me.columnOldName = MyBase.Columns("OldName")
            Me.columnOldAddress = MyBase.Columns("OldAddress")
            ' Each SpecialShu block has eight columns: a Nengaku amount, then Up and Down pairs of
            ' Tsuki and Calc. Every Decimal amount here is followed by a Boolean column with the
            ' same name plus Kbn, and the argument order in AddM_HtsY06x04x03Row keeps each value
            ' directly before its flag.
            Me.columnSpecialShuOverNengaku = MyBase.Columns("SpecialShuOverNengaku")
            Me.columnSpecialShuOverNengakuKbn = MyBase.Columns("SpecialShuOverNengakuKbn")
            Me.columnSpecialShuOverTsukiUp = MyBase.Columns("SpecialShuOverTsukiUp")
            Me.columnSpecialShuOverCalcUp = MyBase.Columns("SpecialShuOverCalcUp")
            Me.columnSpecialShuOverCalcUpKbn = MyBase.Columns("SpecialShuOverCalcUpKbn")
            Me.columnSpecialShuOverTsukiDown = MyBase.Columns("SpecialShuOverTsukiDown")
            Me.columnSpecialShuOverCalcDown = MyBase.Columns("SpecialShuOverCalcDown")
            Me.columnSpecialShuOverCalcDownKbn = MyBase.Columns("SpecialShuOverCalcDownKbn")
            ' The Under block repeats the Over block's eight-column layout exactly, so the two
            ' sets of lookups differ only in Over versus Under.
            Me.columnSpecialShuUnderNengaku = MyBase.Columns("SpecialShuUnderNengaku")
            Me.columnSpecialShuUnderNengakuKbn = MyBase.Columns("SpecialShuUnderNengakuKbn")
            Me.columnSpecialShuUnderTsukiUp = MyBase.Columns("SpecialShuUnderTsukiUp")
            Me.columnSpecialShuUnderCalcUp = MyBase.Columns("SpecialShuUnderCalcUp")
            Me.columnSpecialShuUnderCalcUpKbn = MyBase.Columns("SpecialShuUnderCalcUpKbn")
            Me.columnSpecialShuUnderTsukiDown = MyBase.Columns("SpecialShuUnderTsukiDown")
            Me.columnSpecialShuUnderCalcDown = MyBase.Columns("SpecialShuUnderCalcDown")
            Me.columnSpecialShuUnderCalcDownKbn = MyBase.Columns("SpecialShuUnderCalcDownKbn")
            ' SpecialJu blocks have ten columns rather than the SpecialShu blocks' eight, because
            ' they add an Integer KuUp after TsukiUp and a KuDown after TsukiDown. Code that
            ' handles the Shu and Ju blocks generically must allow for this difference in width.
            Me.columnSpecialJuOverNengaku = MyBase.Columns("SpecialJuOverNengaku")
            Me.columnSpecialJuOverNengakuKbn = MyBase.Columns("SpecialJuOverNengakuKbn")
            Me.columnSpecialJuOverTsukiUp = MyBase.Columns("SpecialJuOverTsukiUp")
            Me.columnSpecialJuOverKuUp = MyBase.Columns("SpecialJuOverKuUp")
            Me.columnSpecialJuOverCalcUp = MyBase.Columns("SpecialJuOverCalcUp")
            Me.columnSpecialJuOverCalcUpKbn = MyBase.Columns("SpecialJuOverCalcUpKbn")
            Me.columnSpecialJuOverTsukiDown = MyBase.Columns("SpecialJuOverTsukiDown")
            Me.columnSpecialJuOverKuDown = MyBase.Columns("SpecialJuOverKuDown")
            Me.columnSpecialJuOverCalcDown = MyBase.Columns("SpecialJuOverCalcDown")
            Me.columnSpecialJuOverCalcDownKbn = MyBase.Columns("SpecialJuOverCalcDownKbn")
            ' Same ten-column layout as the SpecialJuOver block, with Under in place of Over.
            Me.columnSpecialJuUnderNengaku = MyBase.Columns("SpecialJuUnderNengaku")
            Me.columnSpecialJuUnderNengakuKbn = MyBase.Columns("SpecialJuUnderNengakuKbn")
            Me.columnSpecialJuUnderTsukiUp = MyBase.Columns("SpecialJuUnderTsukiUp")
            Me.columnSpecialJuUnderKuUp = MyBase.Columns("SpecialJuUnderKuUp")
            Me.columnSpecialJuUnderCalcUp = MyBase.Columns("SpecialJuUnderCalcUp")
            Me.columnSpecialJuUnderCalcUpKbn = MyBase.Columns("SpecialJuUnderCalcUpKbn")
            Me.columnSpecialJuUnderTsukiDown = MyBase.Columns("SpecialJuUnderTsukiDown")
            Me.columnSpecialJuUnderKuDown = MyBase.Columns("SpecialJuUnderKuDown")
            Me.columnSpecialJuUnderCalcDown = MyBase.Columns("SpecialJuUnderCalcDown")
            Me.columnSpecialJuUnderCalcDownKbn = MyBase.Columns("SpecialJuUnderCalcDownKbn")
            ' The OtherDofuken block has five columns, with a single Tsuki and a single Calc in
            ' place of the Up/Down pairs used by the other blocks.
            Me.columnOtherDofukenNengaku = MyBase.Columns("OtherDofukenNengaku")
            Me.columnOtherDofukenNengakuKbn = MyBase.Columns("OtherDofukenNengakuKbn")
            Me.columnOtherDofukenTsuki = MyBase.Columns("OtherDofukenTsuki")
            Me.columnOtherDofukenCalc = MyBase.Columns("OtherDofukenCalc")
            Me.columnOtherDofukenCalcKbn = MyBase.Columns("OtherDofukenCalcKbn")
            ' The OtherSpecial Over and Under blocks follow the ten-column SpecialJu layout,
            ' including the KuUp and KuDown Integer columns.
            Me.columnOtherSpecialOverNengaku = MyBase.Columns("OtherSpecialOverNengaku")
            Me.columnOtherSpecialOverNengakuKbn = MyBase.Columns("OtherSpecialOverNengakuKbn")
            Me.columnOtherSpecialOverTsukiUp = MyBase.Columns("OtherSpecialOverTsukiUp")
            Me.columnOtherSpecialOverKuUp = MyBase.Columns("OtherSpecialOverKuUp")
            Me.columnOtherSpecialOverCalcUp = MyBase.Columns("OtherSpecialOverCalcUp")
            Me.columnOtherSpecialOverCalcUpKbn = MyBase.Columns("OtherSpecialOverCalcUpKbn")
            Me.columnOtherSpecialOverTsukiDown = MyBase.Columns("OtherSpecialOverTsukiDown")
            Me.columnOtherSpecialOverKuDown = MyBase.Columns("OtherSpecialOverKuDown")
            Me.columnOtherSpecialOverCalcDown = MyBase.Columns("OtherSpecialOverCalcDown")
            Me.columnOtherSpecialOverCalcDownKbn = MyBase.Columns("OtherSpecialOverCalcDownKbn")
            Me.columnOtherSpecialUnderNengaku = MyBase.Columns("OtherSpecialUnderNengaku")
            Me.columnOtherSpecialUnderNengakuKbn = MyBase.Columns("OtherSpecialUnderNengakuKbn")
            Me.columnOtherSpecialUnderTsukiUp = MyBase.Columns("OtherSpecialUnderTsukiUp")
            Me.columnOtherSpecialUnderKuUp = MyBase.Columns("OtherSpecialUnderKuUp")
            Me.columnOtherSpecialUnderCalcUp = MyBase.Columns("OtherSpecialUnderCalcUp")
            Me.columnOtherSpecialUnderCalcUpKbn = MyBase.Columns("OtherSpecialUnderCalcUpKbn")
            Me.columnOtherSpecialUnderTsukiDown = MyBase.Columns("OtherSpecialUnderTsukiDown")
            Me.columnOtherSpecialUnderKuDown = MyBase.Columns("OtherSpecialUnderKuDown")
            Me.columnOtherSpecialUnderCalcDown = MyBase.Columns("OtherSpecialUnderCalcDown")
            Me.columnOtherSpecialUnderCalcDownKbn = MyBase.Columns("OtherSpecialUnderCalcDownKbn")
            ' KintowariGaku is a Decimal and Biko a String. Both are stored exactly as the caller
            ' passes them.
            Me.columnKintowariGaku = MyBase.Columns("KintowariGaku")
            Me.columnBiko = MyBase.Columns("Biko")
            ' RowVersion holds a Byte array, and LastUpdateUserID and LastUpdateTime follow it.
            ' AddM_HtsY06x04x03Row takes all three as ordinary arguments, and nothing in this
            ' table fills them in automatically.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

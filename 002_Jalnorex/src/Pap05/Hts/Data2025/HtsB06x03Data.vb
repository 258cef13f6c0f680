' Defines a typed DataTable, nested in the HtsB06x03Data DataSet, whose rows are M_HtsB06x03Row
' objects that are looked up by JimushoID and NaibuID. InitVars fills the private DataColumn
' fields by looking up each column by name in the base Columns collection. The ...Column
' properties return those stored references without searching again. AddM_HtsB06x03Row builds a
' row from positional values and appends it, Item and Count read through Rows, and
' FindByJimushoIDNaibuID searches on the two-part key. Clone calls InitVars on the copy so that
' the copy's fields point at its own columns.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x03Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsB06x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x03Row)
        
        ''' <summary>
        ''' Stored reference to the JimushoID column, the first value of the two-part search in
        ''' FindByJimushoIDNaibuID. Like every column field here, it stays Nothing until InitVars
        ''' runs, and InitVars sets it to Nothing if the table has no column with that exact name.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second value of the search key, passed as an Integer to both AddM_HtsB06x03Row and
        ''' FindByJimushoIDNaibuID.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fields from here through KojoGendogakuOver form the Kojo family. The matching
        ''' AddM_HtsB06x03Row parameters are typed as Decimal amounts, Boolean Kbn flags and Decimal
        ''' Zeiritsu values.
        ''' </summary>
        Private columnKojoGendogakuHojinzei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each Kbn field sits directly after the amount it belongs to. AddM_HtsB06x03Row takes it
        ''' as a Boolean in that same position.
        ''' </summary>
        Private columnKojoGendogakuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuChihoHojinzei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuChihoHojinzeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Dofuken and Shichoson groups each add a Zeiritsu column before their amount and Kbn
        ''' flag, so each of these two groups has three columns while the Hojinzei groups have two.
        ''' </summary>
        Private columnKojoGendogakuDofukenZeiritsu As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuDofukenZei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuDofukenZeiKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuShichosonZeiritsu As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuShichosonZei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuShichosonZeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KojoGendogakuTotal and the KojoYoyuGaku columns that follow are stored values set
        ''' through the row. Nothing in this table derives them from the Kojo amounts above.
        ''' </summary>
        Private columnKojoGendogakuTotal As Global.System.Data.DataColumn
        
        Private columnKojoForeignHojinZeigaku As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuKokuzei As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuDofukenZei As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuShichosonZei As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGaku As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuOver As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Total columns come in triplets for the Kokuzei, Dofuken, Shichoson and Sub groups:
        ''' Zenkikurikoshigaku, TokiShiyogaku and YokukiKurikoshigaku, always in that order in the
        ''' fields, in InitVars and in the AddM_HtsB06x03Row argument list.
        ''' </summary>
        Private columnTotalKokuzeiYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalKokuzeiYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTotalKokuzeiYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalDofukenYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalDofukenYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTotalDofukenYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalShichosonYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalShichosonYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTotalShichosonYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalSubYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalSubYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTotalSubYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The combined TotalYoyugaku group has four columns instead of three, because
        ''' TotalYoyugakuTokiShiyogakuSoto sits between Zenkikurikoshigaku and TokiShiyogaku. Its
        ''' position in the AddM_HtsB06x03Row array has to stay in step with that order.
        ''' </summary>
        Private columnTotalYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalYoyugakuTokiShiyogakuSoto As Global.System.Data.DataColumn
        
        Private columnTotalYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTotalYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Toki columns repeat the Total layout, with a Zenkikurikoshigaku, TokiShiyogaku and
        ''' YokukiKurikoshigaku triplet for each of the Kokuzei, Dofuken, Shichoson and Sub groups.
        ''' </summary>
        Private columnTokiKokuzeiYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiKokuzeiYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTokiKokuzeiYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiDofukenYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiDofukenYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTokiDofukenYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiShichosonYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiShichosonYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTokiShichosonYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiSubYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiSubYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnTokiSubYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The TokiKojoGendogakuOver group follows the four-column pattern of the combined
        ''' TotalYoyugaku group, with its Soto column second.
        ''' </summary>
        Private columnTokiKojoGendogakuOverZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoGendogakuOverTokishiyogakuSoto As Global.System.Data.DataColumn
        
        Private columnTokiKojoGendogakuOverTokishiyogaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoGendogakuOverYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion is passed as a Byte array in AddM_HtsB06x03Row, unlike the Decimal and
        ''' Boolean columns before it.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LastUpdateUserID (String) and LastUpdateTime (Date) close the column list. They are the
        ''' last two values in the AddM_HtsB06x03Row array.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns the field stored by InitVars instead of searching Columns by name on each call,
        ''' so reading it costs only a field access. It returns Nothing if InitVars has not run or
        ''' found no column with that name. DebuggerNonUserCode makes the debugger step over it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        ''' <summary>
        ''' The returned DataColumn can index a DataRow directly, as
        ''' row(table.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn), which avoids matching the column
        ''' name on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKokuzeiYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKokuzeiYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKokuzeiYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this exposes the DataColumn object itself. Changing
        ''' its settings, such as AllowDBNull or DefaultValue, changes the schema for every row of
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiDofukenYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiDofukenYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiDofukenYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiDofukenYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiDofukenYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShichosonYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShichosonYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShichosonYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        ''' <summary>
        ''' The Sub group properties follow the same pattern as the Kokuzei, Dofuken and Shichoson
        ''' ones. Each returns its stored field unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiSubYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSubYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiSubYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSubYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiSubYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSubYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverZenkikurikoshigaku
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the Soto column of the TokiKojoGendogakuOver group. The matching value sits
        ''' between the Zenkikurikoshigaku and Tokishiyogaku values in the AddM_HtsB06x03Row
        ''' argument list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverTokishiyogakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverTokishiyogakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverTokishiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverTokishiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the column that holds the Byte array passed as RowVersion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' LastUpdateUserID and LastUpdateTime are set from the values the caller passes to
        ''' AddM_HtsB06x03Row. No code in this table fills them automatically.
        ''' </summary>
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
        ''' Reads Rows.Count directly. Deleted rows still count until AcceptChanges removes them
        ''' from the collection, because DataRowCollection keeps Deleted rows. Browsable(False)
        ''' hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to M_HtsB06x03Row. Any index outside 0 to
        ''' Count - 1 throws IndexOutOfRangeException from the collection. The position follows the
        ''' order of the collection, not the JimushoID/NaibuID key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x03Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x03Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Four events share the M_HtsB06x03RowChangeEventHandler type. Their names pair Changing
        ''' with Changed and Deleting with Deleted, the same before-and-after pattern as the base
        ''' DataTable row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03RowChanging As M_HtsB06x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03RowChanged As M_HtsB06x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03RowDeleting As M_HtsB06x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03RowDeleted As M_HtsB06x03RowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller has already made, normally through NewRow so that it has this
        ''' table's schema. DataRowCollection.Add throws if the row already belongs to a table. If a
        ''' primary key or unique constraint is defined, a duplicate key throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x03Row(ByVal row As M_HtsB06x03Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call and returns it so the caller can keep
        ''' working with it. All 54 values are required and are passed by position, so the argument
        ''' order has to match the column order used in the array below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KojoGendogakuHojinzei As Decimal,  _
                    ByVal KojoGendogakuHojinzeiKbn As Boolean,  _
                    ByVal KojoGendogakuChihoHojinzei As Decimal,  _
                    ByVal KojoGendogakuChihoHojinzeiKbn As Boolean,  _
                    ByVal KojoGendogakuDofukenZeiritsu As Decimal,  _
                    ByVal KojoGendogakuDofukenZei As Decimal,  _
                    ByVal KojoGendogakuDofukenZeiKbn As Boolean,  _
                    ByVal KojoGendogakuShichosonZeiritsu As Decimal,  _
                    ByVal KojoGendogakuShichosonZei As Decimal,  _
                    ByVal KojoGendogakuShichosonZeiKbn As Boolean,  _
                    ByVal KojoGendogakuTotal As Decimal,  _
                    ByVal KojoForeignHojinZeigaku As Decimal,  _
                    ByVal KojoYoyuGakuKokuzei As Decimal,  _
                    ByVal KojoYoyuGakuDofukenZei As Decimal,  _
                    ByVal KojoYoyuGakuShichosonZei As Decimal,  _
                    ByVal KojoYoyuGaku As Decimal,  _
                    ByVal KojoGendogakuOver As Decimal,  _
                    ByVal TotalKokuzeiYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalKokuzeiYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TotalKokuzeiYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalDofukenYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalDofukenYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TotalDofukenYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalShichosonYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalShichosonYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TotalShichosonYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalSubYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalSubYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TotalSubYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalYoyugakuTokiShiyogakuSoto As Decimal,  _
                    ByVal TotalYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TotalYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiKokuzeiYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiKokuzeiYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TokiKokuzeiYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiDofukenYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiDofukenYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TokiDofukenYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiShichosonYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiShichosonYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TokiShichosonYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiSubYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiSubYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal TokiSubYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiKojoGendogakuOverZenkikurikoshigaku As Decimal,  _
                    ByVal TokiKojoGendogakuOverTokishiyogakuSoto As Decimal,  _
                    ByVal TokiKojoGendogakuOverTokishiyogaku As Decimal,  _
                    ByVal TokiKojoGendogakuOverYokukiKurikoshigaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x03Row
            ' NewRow creates a detached row that has this table's schema and column defaults. The
            ' row joins the table only at Rows.Add, so if filling it fails first, the table is
            ' unchanged.
            Dim rowM_HtsB06x03Row As M_HtsB06x03Row = CType(Me.NewRow,M_HtsB06x03Row)
            ' ItemArray assigns values by position, not by name: element 0 goes to the table's
            ' first column and element 53 to its last. If a column is inserted or reordered
            ' without updating this array, values shift into the wrong columns. For example, the
            ' Boolean KojoGendogakuHojinzeiKbn at index 3 would land in whatever column is fourth.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KojoGendogakuHojinzei, KojoGendogakuHojinzeiKbn, KojoGendogakuChihoHojinzei, KojoGendogakuChihoHojinzeiKbn, KojoGendogakuDofukenZeiritsu, KojoGendogakuDofukenZei, KojoGendogakuDofukenZeiKbn, KojoGendogakuShichosonZeiritsu, KojoGendogakuShichosonZei, KojoGendogakuShichosonZeiKbn, KojoGendogakuTotal, KojoForeignHojinZeigaku, KojoYoyuGakuKokuzei, KojoYoyuGakuDofukenZei, KojoYoyuGakuShichosonZei, KojoYoyuGaku, KojoGendogakuOver, TotalKokuzeiYoyugakuZenkikurikoshigaku, TotalKokuzeiYoyugakuTokiShiyogaku, TotalKokuzeiYoyugakuYokukiKurikoshigaku, TotalDofukenYoyugakuZenkikurikoshigaku, TotalDofukenYoyugakuTokiShiyogaku, TotalDofukenYoyugakuYokukiKurikoshigaku, TotalShichosonYoyugakuZenkikurikoshigaku, TotalShichosonYoyugakuTokiShiyogaku, TotalShichosonYoyugakuYokukiKurikoshigaku, TotalSubYoyugakuZenkikurikoshigaku, TotalSubYoyugakuTokiShiyogaku, TotalSubYoyugakuYokukiKurikoshigaku, TotalYoyugakuZenkikurikoshigaku, TotalYoyugakuTokiShiyogakuSoto, TotalYoyugakuTokiShiyogaku, TotalYoyugakuYokukiKurikoshigaku, TokiKokuzeiYoyugakuZenkikurikoshigaku, TokiKokuzeiYoyugakuTokiShiyogaku, TokiKokuzeiYoyugakuYokukiKurikoshigaku, TokiDofukenYoyugakuZenkikurikoshigaku, TokiDofukenYoyugakuTokiShiyogaku, TokiDofukenYoyugakuYokukiKurikoshigaku, TokiShichosonYoyugakuZenkikurikoshigaku, TokiShichosonYoyugakuTokiShiyogaku, TokiShichosonYoyugakuYokukiKurikoshigaku, TokiSubYoyugakuZenkikurikoshigaku, TokiSubYoyugakuTokiShiyogaku, TokiSubYoyugakuYokukiKurikoshigaku, TokiKojoGendogakuOverZenkikurikoshigaku, TokiKojoGendogakuOverTokishiyogakuSoto, TokiKojoGendogakuOverTokishiyogaku, TokiKojoGendogakuOverYokukiKurikoshigaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray converts each value to its column's DataType. A value that cannot
            ' be converted raises ArgumentException before Rows.Add runs, so no partly filled row
            ' reaches the table.
            rowM_HtsB06x03Row.ItemArray = columnValuesArray
            ' Adding the row raises the table's row-change events and checks constraints. If
            ' JimushoID and NaibuID form the primary key, a pair already in the table throws
            ' ConstraintException here and the row is not returned.
            Me.Rows.Add(rowM_HtsB06x03Row)
            Return rowM_HtsB06x03Row
        End Function
        
        ''' <summary>
        ''' Rows.Find matches the array against the primary key columns in key order, so the table's
        ''' key must be JimushoID then NaibuID. It throws MissingPrimaryKeyException if no primary
        ''' key is set, and returns Nothing when no row matches, which this method passes back. The
        ''' string comparison follows the table's CaseSensitive setting. For example, a call with
        ''' NaibuID 7 returns only a row whose NaibuID is 7 and whose JimushoID equals the given
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x03Row)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema but not the rows into a new object obtained through
        ''' CreateInstance. The cast to M_HtsB06x03DataTable succeeds only because CreateInstance
        ''' returns this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x03DataTable = CType(MyBase.Clone,M_HtsB06x03DataTable)
            ' Binds the copy's column fields by name to the copy's own Columns collection. Without
            ' this, the copy's ...Column properties would not refer to the copy's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations that need a fresh table of the same type call this, so they
        ''' produce an M_HtsB06x03DataTable rather than a plain DataTable. The cast in Clone relies
        ''' on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x03DataTable()
        End Function
        
        ''' <summary>
        ''' Friend scope lets other code in the assembly, including the enclosing DataSet class,
        ''' rebind the fields. This must run after the columns exist in Columns, and again on any
        ''' new instance that gets the same schema, as Clone does. Each lookup uses a literal name,
        ''' so renaming a column in the schema requires the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' DataColumnCollection's string indexer returns Nothing for an unknown name instead of
            ' throwing. A name mismatch on any of these lines therefore passes silently and only
            ' shows later as a null reference wherever that field or its property is used.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKojoGendogakuHojinzei = MyBase.Columns("KojoGendogakuHojinzei")
            Me.columnKojoGendogakuHojinzeiKbn = MyBase.Columns("KojoGendogakuHojinzeiKbn")
            Me.columnKojoGendogakuChihoHojinzei = MyBase.Columns("KojoGendogakuChihoHojinzei")
            Me.columnKojoGendogakuChihoHojinzeiKbn = MyBase.Columns("KojoGendogakuChihoHojinzeiKbn")
            Me.columnKojoGendogakuDofukenZeiritsu = MyBase.Columns("KojoGendogakuDofukenZeiritsu")
            Me.columnKojoGendogakuDofukenZei = MyBase.Columns("KojoGendogakuDofukenZei")
            Me.columnKojoGendogakuDofukenZeiKbn = MyBase.Columns("KojoGendogakuDofukenZeiKbn")
            Me.columnKojoGendogakuShichosonZeiritsu = MyBase.Columns("KojoGendogakuShichosonZeiritsu")
            Me.columnKojoGendogakuShichosonZei = MyBase.Columns("KojoGendogakuShichosonZei")
            Me.columnKojoGendogakuShichosonZeiKbn = MyBase.Columns("KojoGendogakuShichosonZeiKbn")
            Me.columnKojoGendogakuTotal = MyBase.Columns("KojoGendogakuTotal")
            Me.columnKojoForeignHojinZeigaku = MyBase.Columns("KojoForeignHojinZeigaku")
            Me.columnKojoYoyuGakuKokuzei = MyBase.Columns("KojoYoyuGakuKokuzei")
            Me.columnKojoYoyuGakuDofukenZei = MyBase.Columns("KojoYoyuGakuDofukenZei")
            Me.columnKojoYoyuGakuShichosonZei = MyBase.Columns("KojoYoyuGakuShichosonZei")
            Me.columnKojoYoyuGaku = MyBase.Columns("KojoYoyuGaku")
            Me.columnKojoGendogakuOver = MyBase.Columns("KojoGendogakuOver")
            ' The Total, Toki and Kojo lookups keep the same order as the fields above. That order
            ' is not enforced, since each assignment matches by name, but keeping it makes gaps
            ' easy to see.
            Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalKokuzeiYoyugakuZenkikurikoshigaku")
            Me.columnTotalKokuzeiYoyugakuTokiShiyogaku = MyBase.Columns("TotalKokuzeiYoyugakuTokiShiyogaku")
            Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalKokuzeiYoyugakuYokukiKurikoshigaku")
            Me.columnTotalDofukenYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalDofukenYoyugakuZenkikurikoshigaku")
            Me.columnTotalDofukenYoyugakuTokiShiyogaku = MyBase.Columns("TotalDofukenYoyugakuTokiShiyogaku")
            Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalDofukenYoyugakuYokukiKurikoshigaku")
            Me.columnTotalShichosonYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalShichosonYoyugakuZenkikurikoshigaku")
            Me.columnTotalShichosonYoyugakuTokiShiyogaku = MyBase.Columns("TotalShichosonYoyugakuTokiShiyogaku")
            Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalShichosonYoyugakuYokukiKurikoshigaku")
            Me.columnTotalSubYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalSubYoyugakuZenkikurikoshigaku")
            Me.columnTotalSubYoyugakuTokiShiyogaku = MyBase.Columns("TotalSubYoyugakuTokiShiyogaku")
            Me.columnTotalSubYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalSubYoyugakuYokukiKurikoshigaku")
            Me.columnTotalYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalYoyugakuZenkikurikoshigaku")
            Me.columnTotalYoyugakuTokiShiyogakuSoto = MyBase.Columns("TotalYoyugakuTokiShiyogakuSoto")
            Me.columnTotalYoyugakuTokiShiyogaku = MyBase.Columns("TotalYoyugakuTokiShiyogaku")
            Me.columnTotalYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalYoyugakuYokukiKurikoshigaku")
            Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiKokuzeiYoyugakuZenkikurikoshigaku")
            Me.columnTokiKokuzeiYoyugakuTokiShiyogaku = MyBase.Columns("TokiKokuzeiYoyugakuTokiShiyogaku")
            Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiKokuzeiYoyugakuYokukiKurikoshigaku")
            Me.columnTokiDofukenYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiDofukenYoyugakuZenkikurikoshigaku")
            Me.columnTokiDofukenYoyugakuTokiShiyogaku = MyBase.Columns("TokiDofukenYoyugakuTokiShiyogaku")
            Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiDofukenYoyugakuYokukiKurikoshigaku")
            Me.columnTokiShichosonYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiShichosonYoyugakuZenkikurikoshigaku")
            Me.columnTokiShichosonYoyugakuTokiShiyogaku = MyBase.Columns("TokiShichosonYoyugakuTokiShiyogaku")
            Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiShichosonYoyugakuYokukiKurikoshigaku")
            Me.columnTokiSubYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiSubYoyugakuZenkikurikoshigaku")
            Me.columnTokiSubYoyugakuTokiShiyogaku = MyBase.Columns("TokiSubYoyugakuTokiShiyogaku")
            Me.columnTokiSubYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiSubYoyugakuYokukiKurikoshigaku")
            Me.columnTokiKojoGendogakuOverZenkikurikoshigaku = MyBase.Columns("TokiKojoGendogakuOverZenkikurikoshigaku")
            Me.columnTokiKojoGendogakuOverTokishiyogakuSoto = MyBase.Columns("TokiKojoGendogakuOverTokishiyogakuSoto")
            Me.columnTokiKojoGendogakuOverTokishiyogaku = MyBase.Columns("TokiKojoGendogakuOverTokishiyogaku")
            Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku = MyBase.Columns("TokiKojoGendogakuOverYokukiKurikoshigaku")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are found by name like the Decimal
            ' columns. Their data types come from the table's schema, not from these assignments.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace

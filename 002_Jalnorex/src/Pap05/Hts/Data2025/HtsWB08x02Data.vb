' Adds accessors to the M_HtsWB08x02 row type, which is nested in the HtsWB08x02Data DataSet. Each
' accessor reads or writes one cell by taking a column object from the row's tableM_HtsWB08x02
' field and indexing the row with that column's ColumnName. Most columns get two properties over
' the same cell. The NM-prefixed one is typed Object and passes the stored value, DBNull included,
' straight through. The M1-prefixed one is typed Decimal, Boolean or String, and its getter hands
' the raw value to NullReplace.NDec, NBool or NStr, turning an InvalidCastException into a
' StrongTypingException that names the column. No property calls another, so calls may come in any
' order, and the only state they share is the row's own storage. Under Option Strict Off, implicit
' narrowing and late binding compile here, so a type mismatch in this file surfaces at run time,
' not at build.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsWB08x02Row
        Inherits Global.System.Data.DataRow


        ''' <summary>
        ''' Reads the M1_No10_Under cell as a Decimal through NullReplace.NDec. What comes back for
        ''' DBNull is whatever NDec returns, so this property alone cannot tell a stored zero apart
        ''' from a missing value.
        ''' </summary>
        Public Property M1_No10_Under() As Decimal
            Get
                ' The Try catches only InvalidCastException. Any other failure passes through
                ' unchanged, such as an ArgumentException when the row's table has no column by
                ' this name.
                Try
                    ' The column object is fetched from tableM_HtsWB08x02 on every read, and its
                    ' ColumnName string is the index key. A column renamed in the table definition
                    ' is therefore picked up here without editing this line.
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No10_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The Japanese message says the value of column 'M1_No10_Under' in table
                    ' 'M_HtsWB08x02' is DBNull. It is fixed text, so it appears for every
                    ' InvalidCastException caught here, whatever the cause, and the original
                    ' exception is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No10_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Assigning through the DataRow indexer boxes the Decimal and raises the table's
                ' ColumnChanging and ColumnChanged events, and an Unchanged row becomes Modified.
                ' A Decimal is never DBNull, so this setter cannot clear the column.
                Me(Me.tableM_HtsWB08x02.M1_No10_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this property, while the typed M1
        ''' properties carry no attributes and can be stepped into. GeneratedCode tags it with the
        ''' TypedDataSetGenerator tool name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No11_Ari() As Object
            Get
                ' Returns the cell exactly as stored, so a missing value arrives as DBNull.Value
                ' rather than a converted default. Check for DBNull before casting the result to
                ' Boolean.
                Return Me(Me.tableM_HtsWB08x02.M1_No11_AriColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object, which makes this the way to store DBNull.Value in
                ' M1_No11_Ari. A value the column's DataType cannot hold is rejected by the
                ' DataRow at assignment, not by this property.
                Me(Me.tableM_HtsWB08x02.M1_No11_AriColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The No11 Ari and Nashi cells are separate Booleans, and each setter writes only its own
        ''' column. Nothing here stops both from being True or both False, so any rule pairing them
        ''' must be kept by the caller.
        ''' </summary>
        Public Property M1_No11_Ari() As Boolean
            Get
                Try
                    ' The raw cell goes to NullReplace.NBool. The surrounding Try/Catch only
                    ' rewraps a cast failure and has no say in what DBNull maps to.
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M1_No11_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No11_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Stores a boxed Boolean. For example, after M1_No11_Ari = True, NM1_No11_Ari
                ' returns a boxed True rather than DBNull.
                Me(Me.tableM_HtsWB08x02.M1_No11_AriColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No11_Nashi. Reading it never raises StrongTypingException, because
        ''' no conversion happens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No11_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No11_NashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No11_NashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean counterpart of NM1_No11_Nashi over the same cell. A write through either
        ''' property is seen at once through the other.
        ''' </summary>
        Public Property M1_No11_Nashi() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M1_No11_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No11_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsWB08x02.M1_No11_NashiColumn.ColumnName) = value
            End Set
        End Property

         ''' <summary>
         ''' Raw accessor for the M1_No12_Ari cell, built like the No11 pair. Use it to test for or
         ''' store DBNull.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property NM1_No12_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No12_AriColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No12_AriColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean pattern as M1_No11_Ari, but bound to M1_No12_AriColumn. The getter, the
        ''' catch message and the setter must all name the same column, or the property would read
        ''' one cell and write another.
        ''' </summary>
        Public Property M1_No12_Ari() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M1_No12_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No12_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsWB08x02.M1_No12_AriColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No12_Nashi. DBNull passes through untouched in both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No12_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No12_NashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No12_NashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A write here leaves M1_No12_Ari as it was, so setting Nashi to True does not clear Ari.
        ''' </summary>
        Public Property M1_No12_Nashi() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M1_No12_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No12_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsWB08x02.M1_No12_NashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No13_Over, which shares its cell with the typed M1_No13_Over.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No13_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No13_OverColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No13_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Over, Over_Tani and Under for No13 are three independent cells, each converted on its
        ''' own. For example, after M1_No13_Over = 12.5D, NM1_No13_Over returns a boxed 12.5D while
        ''' NM1_No13_Over_Tani keeps whatever it held before.
        ''' </summary>
        Public Property M1_No13_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No13_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No13_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No13_OverColumn.ColumnName) = value
            End Set
        End Property

         ''' <summary>
         ''' Raw Object view of the M1_No13_Over_Tani text cell. Unlike the typed String property,
         ''' it can report DBNull.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property NM1_No13_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No13_Over_TaniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No13_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of the same cell. Unlike the Decimal and Boolean setters, this setter can be
        ''' passed Nothing, and what the cell then holds is decided by the DataRow, not by this
        ''' code.
        ''' </summary>
        Public Property M1_No13_Over_Tani() As String
            Get
                Try
                    ' NStr receives the raw cell, DBNull included, and its result is returned
                    ' unchanged.
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M1_No13_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No13_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsWB08x02.M1_No13_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

         ''' <summary>
         ''' Raw accessor for M1_No13_Under. Use it when DBNull must stay distinguishable from a
         ''' number.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property NM1_No13_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No13_UnderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No13_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No13_Under. After NM1_No13_Under = DBNull.Value, the raw getter
        ''' returns DBNull.Value while this one returns whatever NDec yields for DBNull, so the two
        ''' views can disagree about whether a value exists.
        ''' </summary>
        Public Property M1_No13_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No13_UnderColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No13_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No13_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No14_Over. It begins the No14 Over, Over_Tani and Under group, which
        ''' is built the same way as No13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No14_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No14_OverColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No14_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No14_Over. A cast failure inside NDec is reported with this column's
        ''' name, not with a No13 name.
        ''' </summary>
        Public Property M1_No14_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No14_OverColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No14_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No14_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No14_Over_Tani. It returns the stored object, which may be
        ''' DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No14_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No14_Over_TaniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No14_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of M1_No14_Over_Tani through NStr. Setting it does not touch M1_No14_Over or
        ''' M1_No14_Under.
        ''' </summary>
        Public Property M1_No14_Over_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M1_No14_Over_TaniColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No14_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsWB08x02.M1_No14_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No14_Under.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No14_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No14_UnderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No14_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No14_Under. This setter and NM1_No14_Under's setter write the same
        ''' cell, so the last write wins whichever property made it.
        ''' </summary>
        Public Property M1_No14_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No14_UnderColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No14_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No14_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No15_Over. It begins the No15 group, laid out like No13 and No14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No15_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No15_OverColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No15_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No15_Over. Every read runs NDec again, because no converted value is
        ''' cached between calls.
        ''' </summary>
        Public Property M1_No15_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No15_OverColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No15_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No15_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No15_Over_Tani.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No15_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No15_Over_TaniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No15_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of M1_No15_Over_Tani. Its catch message names this column, so an error
        ''' traces back to the right cell.
        ''' </summary>
        Public Property M1_No15_Over_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M1_No15_Over_TaniColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No15_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsWB08x02.M1_No15_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No15_Under.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No15_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No15_UnderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No15_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No15_Under. Its setter fires the same column-change events as any
        ''' direct write to the row.
        ''' </summary>
        Public Property M1_No15_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No15_UnderColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No15_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No15_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No16_Over, beginning the No16 Over, Over_Tani and Under group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
      Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No16_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No16_OverColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No16_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No16_Over through NDec. Only InvalidCastException is turned into
        ''' StrongTypingException.
        ''' </summary>
        Public Property M1_No16_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No16_OverColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No16_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No16_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No16_Over_Tani.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No16_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No16_Over_TaniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No16_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of M1_No16_Over_Tani. An assigned String is stored as is, and whether it
        ''' fits the column is checked only by the DataRow.
        ''' </summary>
        Public Property M1_No16_Over_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M1_No16_Over_TaniColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No16_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsWB08x02.M1_No16_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No16_Under.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No16_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No16_UnderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No16_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No16_Under. Writing it marks an Unchanged row as Modified, even when
        ''' the new value equals the old one.
        ''' </summary>
        Public Property M1_No16_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No16_UnderColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No16_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No16_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No17_Over, beginning the last Over, Over_Tani and Under group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
      Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No17_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No17_OverColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No17_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No17_Over, built on the same NDec conversion and catch as the other
        ''' Over properties.
        ''' </summary>
        Public Property M1_No17_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No17_OverColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No17_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No17_OverColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No17_Over_Tani.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No17_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No17_Over_TaniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No17_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of M1_No17_Over_Tani through NStr.
        ''' </summary>
        Public Property M1_No17_Over_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M1_No17_Over_TaniColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No17_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsWB08x02.M1_No17_Over_TaniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No17_Under.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No17_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No17_UnderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No17_UnderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No17_Under. Read the value through NM1_No17_Under when an unset cell
        ''' must not be treated as a number.
        ''' </summary>
        Public Property M1_No17_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No17_UnderColumn.ColumnName))

                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No17_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No17_UnderColumn.ColumnName) = value
            End Set
        End Property

         ''' <summary>
         ''' Raw accessor for M1_No18. From here to No21 each column is a single Decimal with no
         ''' Over, Tani or Under split.
         ''' </summary>
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property NM1_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No18Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No18Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No18. Its value is converted on each read and never derived from
        ''' other columns in this class.
        ''' </summary>
        Public Property M1_No18() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No18Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of M1_No19. DBNull passes through in both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No19Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No19Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No19 through NDec. An InvalidCastException is rewrapped with this
        ''' column's name.
        ''' </summary>
        Public Property M1_No19() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No19Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No20Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No20Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No20. It shares its cell with NM1_No20, so DBNull can only be stored
        ''' through the Object property.
        ''' </summary>
        Public Property M1_No20() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsWB08x02.M1_No20Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for M1_No21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NM1_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No21Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB08x02.M1_No21Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of M1_No21, the last typed accessor here, with the same conversion and
        ''' error wrapping as the others.
        ''' </summary>
        Public Property M1_No21() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Stores the boxed Decimal in M1_No21. As with every setter here, it raises the
                ' table's column-change events and updates the row state through the DataRow
                ' indexer.
                Me(Me.tableM_HtsWB08x02.M1_No21Column.ColumnName) = value
            End Set
        End Property


    End Class

End Class
End Namespace

' Gives typed read and write access to the numbered cells of one M_HtsWB09x02 row, with two
' properties per cell. The N-prefixed Object property reads and writes the raw cell, including
' DBNull.Value. The typed twin sends its read through NullReplace and turns any
' InvalidCastException into a StrongTypingException. Both members of a pair address the same cell
' by the name of the table's column object, so a write through one shows at once through the
' other. The row itself holds the only state, and no call order is required. Option Strict Off
' allows implicit narrowing, so the value NullReplace returns is narrowed to the declared return
' type without a cast.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB09x02Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Raw accessor for the No29_1 cell, typed Object so that DBNull.Value and any boxed value
        ''' pass through untouched. Only these Object-typed properties carry DebuggerNonUserCode, so
        ''' the debugger steps over them but into the Decimal twins.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo29_1() As Object
            Get
                ' Reads the Default version of the cell by column name, which is the Proposed
                ' value during BeginEdit and the Current value otherwise. An empty cell comes back
                ' as DBNull.Value and is not converted. Reading a deleted row throws
                ' DeletedRowInaccessibleException.
                Return Me(Me.tableM_HtsWB09x02.No29_1Column.ColumnName)
            End Get
            Set
                ' The value goes to the row indexer unchanged, so DBNull.Value clears the cell.
                ' The row converts other values to the column's DataType and raises
                ' ArgumentException if it cannot store them.
                Me(Me.tableM_HtsWB09x02.No29_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the same cell that NNo29_1 exposes. The getter does not test for DBNull
        ''' itself; it leaves that case to NullReplace.NDec and only relabels a cast failure.
        ''' </summary>
        Public Property No29_1() As Decimal
            Get
                ' The Try covers only InvalidCastException, so any other exception from the lookup
                ' or from NDec reaches the caller unchanged.
                Try 
                    ' The raw cell, which may be DBNull.Value, is handed to NullReplace.NDec, and
                    ' its result becomes the property value. Because Option Strict is Off, that
                    ' result is narrowed to Decimal here if needed, and a failed narrowing also
                    ' lands in the Catch below.
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No29_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The Japanese message says the value of column 'No29_1' in table
                    ' 'M_HtsWB09x02' is DBNull. The original exception is kept as InnerException,
                    ' so the real cast failure stays visible.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No29_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and stored, and this raises the table's ColumnChanging and
                ' ColumnChanged events. An Unchanged row becomes Modified. A Decimal cannot be
                ' DBNull, so clearing the cell has to go through NNo29_1.
                Me(Me.tableM_HtsWB09x02.No29_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object accessor for No29_2. It reads and writes the same cell as the Decimal No29_2
        ''' below, with no caching between the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo29_2() As Object
            Get
                ' Each read resolves the column by its name string through the row's table. A name
                ' that does not exist in that table raises ArgumentException.
                Return Me(Me.tableM_HtsWB09x02.No29_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No29_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal twin of NNo29_2. It follows the same NDec path and the same exception wrapping
        ''' as No29_1.
        ''' </summary>
        Public Property No29_2() As Decimal
            Get
                Try 
                    ' NDec receives DBNull.Value directly whenever the cell is empty; this getter
                    ' applies no default of its own.
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No29_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only the column name in the message differs from the other Decimal getters.
                    ' It says the value of 'No29_2' is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No29_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The write lands in the Proposed version if the row is inside BeginEdit, and in
                ' the Current version otherwise.
                Me(Me.tableM_HtsWB09x02.No29_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No30_Kubun, the single column in this row class read as a String
        ''' instead of a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo30_Kubun() As Object
            Get
                ' DBNull.Value is returned as is. Callers that compare the result to a String must
                ' handle that case themselves.
                Return Me(Me.tableM_HtsWB09x02.No30_KubunColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is how this cell is emptied, since the String setter
                ' below stores whatever String it is given.
                Me(Me.tableM_HtsWB09x02.No30_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the No30_Kubun cell. It mirrors the Decimal pattern but uses
        ''' NullReplace.NStr instead of NDec.
        ''' </summary>
        Public Property No30_Kubun() As String
            Get
                Try 
                    ' The raw cell goes to NullReplace.NStr, and with Option Strict Off its result
                    ' is narrowed to String here. A cast failure in either step is caught below.
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No30_KubunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names 'No30_Kubun' and says its value is DBNull, even when the
                    ' cast failed for another reason.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No30_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The String is stored as given, and the row converts it to the column's DataType
                ' if that differs, raising ArgumentException when it cannot.
                Me(Me.tableM_HtsWB09x02.No30_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No30_1. It is paired with the Decimal No30_1 and shares one cell with
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo30_1() As Object
            Get
                ' The name lookup runs on every call, so a column renamed on the table object is
                ' followed automatically.
                Return Me(Me.tableM_HtsWB09x02.No30_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No30_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No30_1 through NullReplace.NDec.
        ''' </summary>
        Public Property No30_1() As Decimal
            Get
                Try 
                    ' Example: if NNo30_1 was last set to DBNull.Value, this line passes
                    ' DBNull.Value into NDec, and whatever NDec returns for it is the result.
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No30_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No30_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The write through this Decimal setter is visible at once through NNo30_1,
                ' because both address the same cell.
                Me(Me.tableM_HtsWB09x02.No30_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No30_2, the second Decimal cell of the 30 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo30_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No30_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No30_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No30_2. Reads go through NDec and cast failures through the
        ''' StrongTypingException wrapper.
        ''' </summary>
        Public Property No30_2() As Decimal
            Get
                Try 
                    ' The same NDec and implicit narrowing path as the other Decimal getters. Only
                    ' the column differs.
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No30_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No30_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No30_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No31_1. It gives callers the cell before any NullReplace handling, for
        ''' example to test for DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo31_1() As Object
            Get
                ' Returns exactly what the row holds, so a caller can tell an empty cell from a
                ' stored zero, which the typed getter may not show.
                Return Me(Me.tableM_HtsWB09x02.No31_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No31_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No31_1.
        ''' </summary>
        Public Property No31_1() As Decimal
            Get
                Try 
                    ' The row indexer is read first and NDec second. A deleted row throws before
                    ' NDec is reached, and that exception is not wrapped.
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No31_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No31_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No31_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No31_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo31_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No31_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No31_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No31_2, using the NDec read path and the wrapped cast failure.
        ''' </summary>
        Public Property No31_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No31_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No31_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Storing a value equal to the current one still goes through the row indexer and
                ' its change events.
                Me(Me.tableM_HtsWB09x02.No31_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No32_1. The setter accepts any Object and leaves type checks to the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo32_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No32_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No32_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No32_1.
        ''' </summary>
        Public Property No32_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No32_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException belongs to System.Data, so a catch for DataException
                    ' also receives it.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No32_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No32_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No32_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo32_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No32_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No32_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No32_2, sharing its cell with NNo32_2.
        ''' </summary>
        Public Property No32_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No32_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No32_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No32_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No33_1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo33_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No33_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No33_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No33_1. Its getter can raise StrongTypingException, and its setter can
        ''' raise the row's own conversion and state exceptions.
        ''' </summary>
        Public Property No33_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No33_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No33_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No33_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No33_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo33_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No33_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No33_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No33_2.
        ''' </summary>
        Public Property No33_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No33_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No33_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No33_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No34_1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo34_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No34_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No34_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No34_1, routed through NDec like the other numeric cells.
        ''' </summary>
        Public Property No34_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No34_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No34_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No34_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No34_2, the last two-part group before the four-part groups from 35 on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo34_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No34_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No34_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No34_2.
        ''' </summary>
        Public Property No34_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No34_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No34_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No34_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No35_1, the first of four cells numbered No35_1 to No35_4, each with
        ''' its own pair of properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo35_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No35_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No35_1.
        ''' </summary>
        Public Property No35_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No35_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No35_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No35_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo35_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No35_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No35_2.
        ''' </summary>
        Public Property No35_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No35_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No35_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No35_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo35_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No35_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No35_3.
        ''' </summary>
        Public Property No35_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No35_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No35_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No35_4, the last cell of the 35 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo35_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No35_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No35_4.
        ''' </summary>
        Public Property No35_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No35_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No35_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No35_4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No36_1, the start of a second four-cell group built the same way as
        ''' group 35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo36_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No36_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No36_1.
        ''' </summary>
        Public Property No36_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No36_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No36_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No36_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo36_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No36_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No36_2.
        ''' </summary>
        Public Property No36_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No36_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No36_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No36_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo36_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No36_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No36_3.
        ''' </summary>
        Public Property No36_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No36_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No36_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No36_4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo36_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No36_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No36_4.
        ''' </summary>
        Public Property No36_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No36_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No36_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No36_4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No37_1, which opens the last four-cell group in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo37_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No37_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No37_1.
        ''' </summary>
        Public Property No37_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No37_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No37_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No37_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo37_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No37_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No37_2.
        ''' </summary>
        Public Property No37_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No37_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No37_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No37_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo37_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No37_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No37_3.
        ''' </summary>
        Public Property No37_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No37_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No37_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for No37_4, the last cell this row class exposes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo37_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No37_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No37_4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of No37_4. Like every Decimal getter here, it reads the cell, passes it to
        ''' NDec, and relabels only InvalidCastException.
        ''' </summary>
        Public Property No37_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No37_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No37_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The final setter. Like the others, it marks an Unchanged row as Modified, so a
                ' later AcceptChanges or data adapter update picks up the change.
                Me(Me.tableM_HtsWB09x02.No37_4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

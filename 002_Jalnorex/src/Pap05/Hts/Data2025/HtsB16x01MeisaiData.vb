' Exposes the cells of one M_HtsB16x01Meisai table row as properties, mostly in pairs. An
' Object-typed property whose name starts with N reads and writes the stored cell unchanged,
' DBNull included. Its typed partner passes the same cell through NDec or NBool from NullReplace
' and returns a Decimal or Boolean. Every property reaches its cell the same way: it takes a
' column object from the row's tableM_HtsB16x01Meisai field and indexes the row by that column's
' ColumnName. The typed getters turn an InvalidCastException into a StrongTypingException that
' names the table and column. A caller that must tell an empty cell from a stored value should
' read the N property, because the typed getter's result for DBNull is decided by NDec or NBool.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData
    Inherits DataSet

    Partial Public Class M_HtsB16x01MeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Typed Decimal view of the SpecialShokyakuLimitSoto cell. The getter routes the raw cell
        ''' through NDec, and the setter writes a boxed Decimal, so this property never puts DBNull
        ''' into the column.
        ''' </summary>
        Public Property SpecialShokyakuLimitSoto() As Decimal
            Get
                ' Only InvalidCastException is caught. Anything else raised by the lookup or by
                ' NDec passes through unwrapped, such as an ArgumentException when the table has
                ' no column of that name or a DeletedRowInaccessibleException on a deleted row.
                Try
                    ' Option Strict Off lets any conversion from NDec's result to Decimal compile
                    ' implicitly and happen at run time. A conversion that fails raises the
                    ' InvalidCastException handled just below.
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitSotoColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The Japanese message says the cell holds DBNull. Passing e as the inner
                    ' exception keeps the original cast failure and its stack trace available to
                    ' whoever catches this.
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SpecialShokyakuLimitSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The DataRow indexer converts Value to the column's DataType and raises
                ' ColumnChanging and ColumnChanged. A value the column cannot hold throws
                ' ArgumentException, and a read-only column throws ReadOnlyException.
                Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitSotoColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor by default, and
        ''' GeneratedCode marks it as designer output for tools. Neither attribute changes run-time
        ''' behaviour, and in this class only the N properties carry them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimit() As Object
            Get
                ' Returns the stored object as is, so an empty cell comes back as DBNull.Value,
                ' not Nothing. Compare with DBNull.Value or use IsDBNull before casting the
                ' result.
                Return Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object, including DBNull.Value to clear the cell. Nothing is stored
                ' by DataRow as DBNull too, while a value that cannot be converted to the column's
                ' DataType is rejected with ArgumentException.
                Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of NSpecialShokyakuLimit over the same cell. For example, after
        ''' SpecialShokyakuLimit = 2500D, NSpecialShokyakuLimit returns an Object holding 2500
        ''' converted to the column's DataType.
        ''' </summary>
        Public Property SpecialShokyakuLimit() As Decimal
            Get
                Try
                    ' An empty cell is handed to NDec like any other value, so what this returns
                    ' for DBNull is NDec's choice, not this property's.
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SpecialShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' On an Unchanged row outside BeginEdit, this write moves RowState to Modified.
                ' GetChanges or a later update then includes the row even when the new value
                ' equals the old one.
                Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiFusokuGakuUchi() As Object
            Get
                ' The cell is found by name, so each call repeats a lookup in the table's Columns
                ' collection. The name is taken from the column object at call time and follows
                ' the column's current ColumnName.
                Return Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuUchiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Inside BeginEdit the write lands in the Proposed version. The indexer's default
                ' read returns it from there until EndEdit commits it or CancelEdit discards it.
                Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' ZenkiFusokuGakuUchi and ZenkiFusokuGaku are separate columns. Writing one leaves the
        ''' other untouched, because no property here derives or synchronises values between cells.
        ''' </summary>
        Public Property ZenkiFusokuGakuUchi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuUchiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The table and column names in this message are literal text. If the column
                    ' is renamed, the message keeps the old name while the lookup above follows
                    ' the new one.
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZenkiFusokuGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuUchiColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiFusokuGaku() As Object
            Get
                ' Raw read of ZenkiFusokuGaku. This is the only way here to see whether the cell
                ' was ever filled, since the typed getter below reduces the cell to a Decimal.
                Return Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZenkiFusokuGaku. Assigning 0D stores a real zero, which the N property
        ''' then reports as a boxed zero rather than DBNull.Value.
        ''' </summary>
        Public Property ZenkiFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZenkiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiChoseiFusokuGaku() As Object
            Get
                ' A cell written as 0 and a cell left empty stay distinct here. This getter
                ' returns a boxed zero in the first case and DBNull.Value in the second, whatever
                ' the typed getter reports.
                Return Me(Me.tableM_HtsB16x01Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZenkiChoseiFusokuGaku. Like the other typed setters, it has no range
        ''' check, so negative amounts are stored as given, unless a column constraint rejects them.
        ''' </summary>
        Public Property ZenkiChoseiFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZenkiChoseiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiAllShokyakuLimitTotal() As Object
            Get
                ' Raw read of the TokiAllShokyakuLimitTotal cell. It pairs with the Boolean
                ' TokiAllShokyakuLimitTotalKbn column further down, which is a separate cell with
                ' its own accessors.
                Return Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of TokiAllShokyakuLimitTotal. Reading it never changes RowState, while
        ''' assigning it does, even when the same number is written back.
        ''' </summary>
        Public Property TokiAllShokyakuLimitTotal() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiAllShokyakuLimitTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiAllShokyakuLimitTotalKbn() As Object
            Get
                ' Kbn cells are read raw here. The typed TokiAllShokyakuLimitTotalKbn property
                ' below reads the same cell as a Boolean through NBool.
                Return Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the TokiAllShokyakuLimitTotalKbn cell. The setter writes a boxed
        ''' Boolean, which the indexer converts to the column's DataType, throwing ArgumentException
        ''' if that conversion fails.
        ''' </summary>
        Public Property TokiAllShokyakuLimitTotalKbn() As Boolean
            Get
                Try
                    ' NBool decides what an empty or non-Boolean cell becomes. A failure it
                    ' reports as InvalidCastException is rewrapped just below as
                    ' StrongTypingException.
                    Return NBool(Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiAllShokyakuLimitTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' For example, TokiAllShokyakuLimitTotalKbn = True stores True, and
                ' NTokiAllShokyakuLimitTotalKbn then returns that value boxed in the column's
                ' DataType.
                Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuGaku() As Object
            Get
                ' Raw read of TokiShokyakuGaku. Its Boolean companion column TokiShokyakuGakuKbn
                ' is read and written on its own, so setting one never clears or fills the other.
                Return Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of TokiShokyakuGaku. The Catch turns only cast failures into
        ''' StrongTypingException, so callers handling StrongTypingException still see lookup or
        ''' row-state errors as their original types.
        ''' </summary>
        Public Property TokiShokyakuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuGakuKbn() As Object
            Get
                ' Returns the TokiShokyakuGakuKbn cell unconverted. Use this one when a missing
                ' flag must be told apart from False.
                Return Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of TokiShokyakuGakuKbn through NBool. After TokiShokyakuGakuKbn = False,
        ''' the N property reports False, not DBNull.Value, since the cell now holds a value.
        ''' </summary>
        Public Property TokiShokyakuGakuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiShokyakuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuKbnColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShokyakuGakuFusoku() As Object
            Get
                ' Raw access to SashihikiShokyakuGakuFusoku. It has a matching Choka column below,
                ' and each is stored independently of the other.
                Return Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of SashihikiShokyakuGakuFusoku. Nothing here keeps it consistent with
        ''' SashihikiShokyakuGakuChoka, so code that fills one of the pair must set the other
        ''' itself.
        ''' </summary>
        Public Property SashihikiShokyakuGakuFusoku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SashihikiShokyakuGakuFusoku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShokyakuGakuChoka() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of SashihikiShokyakuGakuChoka. Writing through this property raises the
        ''' table's ColumnChanging event, where handlers can still reject or adjust the value.
        ''' </summary>
        Public Property SashihikiShokyakuGakuChoka() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SashihikiShokyakuGakuChoka' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGakuSoto() As Object
            Get
                ' Raw access to ChokaZenkiKurikoshiGakuSoto. It is a separate column from
                ' ChokaZenkiKurikoshiGaku, and the two are never copied into each other here.
                Return Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ChokaZenkiKurikoshiGakuSoto. Like SpecialShokyakuLimitSoto, it reads its
        ''' cell through NDec and the same name-based lookup.
        ''' </summary>
        Public Property ChokaZenkiKurikoshiGakuSoto() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChokaZenkiKurikoshiGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ChokaZenkiKurikoshiGaku. A row that has been deleted and not yet
        ''' accepted throws DeletedRowInaccessibleException on read, and the Catch below does not
        ''' wrap it.
        ''' </summary>
        Public Property ChokaZenkiKurikoshiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChokaZenkiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoFusokuGaku() As Object
            Get
                ' Raw read of ChokaTokiNinyoFusokuGaku. On a detached row the indexer still works,
                ' because values are kept on the row itself.
                Return Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ChokaTokiNinyoFusokuGaku, read through NDec with the same wrapping of
        ''' cast failures as its neighbours.
        ''' </summary>
        Public Property ChokaTokiNinyoFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChokaTokiNinyoFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoTsumitateGaku() As Object
            Get
                ' Raw read of ChokaTokiNinyoTsumitateGaku. During BeginEdit this reports the
                ' proposed value, not the one last accepted.
                Return Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ChokaTokiNinyoTsumitateGaku. The setter stores the exact Decimal given,
        ''' with no rounding, unless the column's DataType forces a conversion.
        ''' </summary>
        Public Property ChokaTokiNinyoTsumitateGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChokaTokiNinyoTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaYokukiKurikoshiGaku() As Object
            Get
                ' Raw read of ChokaYokukiKurikoshiGaku. It returns DBNull.Value for a cell never
                ' filled, even when other columns of the row hold amounts.
                Return Me(Me.tableM_HtsB16x01Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ChokaYokukiKurikoshiGaku. Like every typed getter here, it reads the
        ''' default row version and never the Original one.
        ''' </summary>
        Public Property ChokaYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChokaYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiFusokuGaku() As Object
            Get
                ' Raw read of FusokuYokukiKurikoshiFusokuGaku. The Fusoku-prefixed columns below
                ' are each separate cells with their own paired accessors.
                Return Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FusokuYokukiKurikoshiFusokuGaku. An exception thrown by NDec other than
        ''' InvalidCastException reaches the caller unchanged.
        ''' </summary>
        Public Property FusokuYokukiKurikoshiFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'FusokuYokukiKurikoshiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuTokiRoundGaku() As Object
            Get
                ' Raw read of FusokuTokiRoundGaku. The cell holds whatever was last assigned, and
                ' no rounding is applied by any accessor in this class.
                Return Me(Me.tableM_HtsB16x01Meisai.FusokuTokiRoundGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FusokuTokiRoundGaku. Assigning 12.5D stores 12.5 as given, and reading
        ''' it back returns NDec's interpretation of that stored value.
        ''' </summary>
        Public Property FusokuTokiRoundGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.FusokuTokiRoundGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'FusokuTokiRoundGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.FusokuTokiRoundGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiGaku() As Object
            Get
                ' Raw read of FusokuYokukiKurikoshiGaku. Its Zenki and Toki variants below are
                ' further separate columns, not parts computed from this one.
                Return Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FusokuYokukiKurikoshiGaku. This class never relates it to
        ''' FusokuYokukiKurikoshiZenkiGaku or FusokuYokukiKurikoshiTokiGaku, so no total is checked
        ''' on write.
        ''' </summary>
        Public Property FusokuYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'FusokuYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiZenkiGaku() As Object
            Get
                ' Raw read of FusokuYokukiKurikoshiZenkiGaku, returning DBNull.Value while the
                ' cell is empty.
                Return Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FusokuYokukiKurikoshiZenkiGaku, reached through the same NDec path and
        ''' exception wrapping as the other amount columns.
        ''' </summary>
        Public Property FusokuYokukiKurikoshiZenkiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'FusokuYokukiKurikoshiZenkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiTokiGaku() As Object
            Get
                ' Raw read of FusokuYokukiKurikoshiTokiGaku. Its flag column
                ' FusokuYokukiKurikoshiTokiGakuKbn follows.
                Return Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FusokuYokukiKurikoshiTokiGaku. Setting it does not touch
        ''' FusokuYokukiKurikoshiTokiGakuKbn.
        ''' </summary>
        Public Property FusokuYokukiKurikoshiTokiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'FusokuYokukiKurikoshiTokiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiTokiGakuKbn() As Object
            Get
                ' Returns the FusokuYokukiKurikoshiTokiGakuKbn cell unconverted. A caller wanting
                ' a Boolean must first check for DBNull.Value and then convert the result itself.
                Return Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Stores the given object in FusokuYokukiKurikoshiTokiGakuKbn after the indexer
                ' converts it to the column's DataType. Passing DBNull.Value clears the flag.
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace

' Exposes the columns of the M_HtsB05x02 table on each row through paired properties: an
' N-prefixed Object property that reads or writes the stored cell exactly as held, DBNull
' included, and a same-named typed Decimal or String property for ordinary code. Both members of a
' pair reach the cell by the column's ColumnName, taken from the row's tableM_HtsB05x02 reference,
' so they share one storage slot and a write through either is seen by the other. Typed getters
' pass the raw cell through NullReplace.NDec or NullReplace.NStr and turn an InvalidCastException
' into a StrongTypingException, while typed setters store the value directly. No order of calls is
' required, since each accessor reads or writes on its own. Option Strict Off allows implicit
' narrowing conversions across these accessors.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
	Inherits Global.System.Data.DataSet
	
	Partial Public Class M_HtsB05x02Row
		Inherits Global.System.Data.DataRow
		
        ''' <summary>
        ''' Raw accessor for the OtherFusannyuKataiZeiKimatsuGaku cell. It returns the Object held
        ''' by the row with no conversion, so a caller can test for DBNull before using the typed
        ''' property. DebuggerNonUserCode makes the debugger step over it, while the typed companion
        ''' below lacks the attribute and can be stepped into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuKataiZeiKimatsuGaku() As Object
            Get
                ' Indexing by name makes the row look the name up in its table's Columns
                ' collection on every access. A name not found there raises ArgumentException,
                ' which nothing here catches. On a row in Deleted state the DataRow indexer throws
                ' DeletedRowInaccessibleException, which also passes straight to the caller.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKimatsuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Writing through the DataRow indexer raises the table's column-change events and,
                ' outside an edit, marks an Unchanged row as Modified. The DataColumn converts the
                ' object to its DataType or rejects it, so DBNull.Value is the way to empty the
                ' cell.
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same cell that NOtherFusannyuKataiZeiKimatsuGaku exposes. For example,
        ''' setting this property to 1200D stores a boxed Decimal 1200, and
        ''' NOtherFusannyuKataiZeiKimatsuGaku then returns that boxed 1200 from the same slot.
        ''' </summary>
        Public Property OtherFusannyuKataiZeiKimatsuGaku() As Decimal
            Get
                ' The Try covers only the read and the NullReplace call. The setter has no such
                ' guard, so a rejected assignment surfaces as the DataRow's own exception, not as
                ' a StrongTypingException.
                Try
                    ' The raw cell, which may be DBNull, is handed to NullReplace.NDec instead of
                    ' being cast directly. What an empty cell yields is therefore whatever that
                    ' helper returns, not a cast failure raised on this line.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is converted. It becomes a StrongTypingException
                    ' whose message names the table and column and keeps the original as
                    ' InnerException, so the underlying type mismatch stays visible. Any other
                    ' exception from the lookup or from NullReplace.NDec propagates unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKataiZeiKimatsuGaku' の値は D" & _
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' The Decimal is boxed and stored as is, with no rounding, sign or range check in
                ' this setter. The column's DataType alone decides whether the value is accepted.
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' OtherFusannyuZeimoku1Name follows the same raw/typed pairing, but its typed side is a
        ''' String read through NullReplace.NStr. The raw getter returns DBNull for an empty cell
        ''' and the stored object otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1Name() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1NameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of the Zeimoku1 name cell, sharing its storage with
        ''' NOtherFusannyuZeimoku1Name.
        ''' </summary>
        Public Property OtherFusannyuZeimoku1Name() As String
            Get
                Try
                    ' NullReplace.NStr receives the raw cell, so reading an empty name gives that
                    ' helper's result rather than failing on a direct String cast. Code that must
                    ' tell an unset name from a stored one should read NOtherFusannyuZeimoku1Name
                    ' instead.
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1Name' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                ' The string is stored without trimming or length checks. Any limit comes from the
                ' column definition.
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From here to OtherFusannyuZeimoku1ZeiKimatsuGaku, each Zeimoku1 amount has a raw Object
        ''' property and a Decimal property over its own column, with the same null and exception
        ''' handling as OtherFusannyuKataiZeiKimatsuGaku.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1ZeiKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKishuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KishuGaku for Zeimoku1. Its value is independent of every other amount in the
        ''' block, because no property here reads one column to fill another.
        ''' </summary>
        Public Property OtherFusannyuZeimoku1ZeiKishuGaku() As Decimal
            Get
                Try
                    ' Each typed getter reads only its own column. No relation between KishuGaku,
                    ' ToukiGaku, JutoGaku, KaribaraiGaku, SonkinGaku and KimatsuGaku is kept by
                    ' these accessors.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1ZeiKishuGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returning Object lets a caller compare the ToukiGaku cell with DBNull.Value directly
        ''' instead of relying on what NullReplace.NDec maps an empty cell to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1ZeiToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiToukiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku1ZeiToukiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1ZeiToukiGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' Setting OtherFusannyuZeimoku1ZeiToukiGaku to 350.5D stores 350.5 in the
                ' ToukiGaku column only. NOtherFusannyuZeimoku1ZeiToukiGaku then returns the boxed
                ' 350.5, and the KimatsuGaku cell keeps whatever it held before.
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the Zeimoku1 JutoGaku cell. Assigning DBNull.Value here empties the
        ''' cell, because the Decimal setter has no way to express a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1ZeiJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiJutoGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The typed JutoGaku getter reads the Proposed version while the row is inside BeginEdit
        ''' and the Current version otherwise, as the DataRow indexer does by default. A value set
        ''' during an edit is therefore visible here before EndEdit.
        ''' </summary>
        Public Property OtherFusannyuZeimoku1ZeiJutoGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1ZeiJutoGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the Zeimoku1 KaribaraiGaku cell. It is the only member of this pair
        ''' that can write DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1ZeiKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKaribaraiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KaribaraiGaku, which shares its storage with
        ''' NOtherFusannyuZeimoku1ZeiKaribaraiGaku.
        ''' </summary>
        Public Property OtherFusannyuZeimoku1ZeiKaribaraiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1ZeiKaribaraiGaku' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the Zeimoku1 SonkinGaku cell. It is useful where a stored zero and an
        ''' empty cell must be handled differently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1ZeiSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiSonkinGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku1ZeiSonkinGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1ZeiSonkinGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' Writing SonkinGaku does not touch KimatsuGaku or any other Zeimoku1 column.
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the Zeimoku1 KimatsuGaku cell, closing the Zeimoku1 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku1ZeiKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKimatsuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KimatsuGaku is a stored column like the others, so its value is whatever was last
        ''' assigned or loaded, not a figure computed on read.
        ''' </summary>
        Public Property OtherFusannyuZeimoku1ZeiKimatsuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku1ZeiKimatsuGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zeimoku2 repeats the Zeimoku1 layout column for column: a String name followed by six
        ''' Decimal amounts, each with raw and typed accessors that reach the cell through its own
        ''' Zeimoku2 column reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2Name() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2NameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2NameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of the Zeimoku2 name. It shares no storage with the Zeimoku1 name, so
        ''' copying between the blocks has to go property by property.
        ''' </summary>
        Public Property OtherFusannyuZeimoku2Name() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2Name' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2NameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2ZeiKishuGaku() As Object
            Get
                ' Raw accessor for the Zeimoku2 KishuGaku cell.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKishuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku2ZeiKishuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2ZeiKishuGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' Each accessor names its column explicitly. When a pair is added or copied, the
                ' column reference in the raw getter, raw setter, typed getter and typed setter
                ' must all match, or a typed write and a raw read would reach different cells.
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2ZeiToukiGaku() As Object
            Get
                ' Raw accessor for the Zeimoku2 ToukiGaku cell.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiToukiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku2ZeiToukiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2ZeiToukiGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2ZeiJutoGaku() As Object
            Get
                ' Raw accessor for the Zeimoku2 JutoGaku cell.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiJutoGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku2ZeiJutoGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2ZeiJutoGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2ZeiKaribaraiGaku() As Object
            Get
                ' Raw accessor for the Zeimoku2 KaribaraiGaku cell.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKaribaraiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku2ZeiKaribaraiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2ZeiKaribaraiGaku' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2ZeiSonkinGaku() As Object
            Get
                ' Raw accessor for the Zeimoku2 SonkinGaku cell.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiSonkinGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku2ZeiSonkinGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2ZeiSonkinGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOtherFusannyuZeimoku2ZeiKimatsuGaku() As Object
            Get
                ' Raw accessor for the Zeimoku2 KimatsuGaku cell, closing the Zeimoku2 block.
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKimatsuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherFusannyuZeimoku2ZeiKimatsuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuZeimoku2ZeiKimatsuGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The remaining pairs cover KishuNozeiJutoKin, KuriireNozeiJutoKin, KuriireKamokuName,
        ''' KuriireKamokuKin and KuriireTotal, each with the same raw/typed pairing over a single
        ''' column, followed by the raw accessor for TorikuzushiHojinZei.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKishuNozeiJutoKin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.KishuNozeiJutoKinColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.KishuNozeiJutoKinColumn.ColumnName) = value
            End Set
        End Property

        Public Property KishuNozeiJutoKin() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.KishuNozeiJutoKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message here is a single literal, not a concatenation, but the exception
                    ' type and InnerException match those of the other columns.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'KishuNozeiJutoKin' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.KishuNozeiJutoKinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKuriireNozeiJutoKin() As Object
            Get
                ' Raw accessor for the KuriireNozeiJutoKin cell.
                Return Me(Me.tableM_HtsB05x02.KuriireNozeiJutoKinColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.KuriireNozeiJutoKinColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The typed KuriireNozeiJutoKin is stored apart from KishuNozeiJutoKin. Setting one leaves
        ''' the other unchanged.
        ''' </summary>
        Public Property KuriireNozeiJutoKin() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.KuriireNozeiJutoKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'KuriireNozeiJutoKin' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.KuriireNozeiJutoKinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKuriireKamokuName() As Object
            Get
                ' Raw accessor for the KuriireKamokuName cell.
                Return Me(Me.tableM_HtsB05x02.KuriireKamokuNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.KuriireKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The String pair for KuriireKamokuName is read through NullReplace.NStr like the Zeimoku
        ''' names.
        ''' </summary>
        Public Property KuriireKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x02.KuriireKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'KuriireKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB05x02.KuriireKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKuriireKamokuKin() As Object
            Get
                ' Raw accessor for the KuriireKamokuKin cell.
                Return Me(Me.tableM_HtsB05x02.KuriireKamokuKinColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.KuriireKamokuKinColumn.ColumnName) = value
            End Set
        End Property

        Public Property KuriireKamokuKin() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.KuriireKamokuKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'KuriireKamokuKin' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.KuriireKamokuKinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKuriireTotal() As Object
            Get
                ' Raw accessor for the KuriireTotal cell.
                Return Me(Me.tableM_HtsB05x02.KuriireTotalColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB05x02.KuriireTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KuriireTotal is held in its own column and returned as stored. The getter does not add
        ''' KuriireNozeiJutoKin or KuriireKamokuKin, so a change to either leaves this total as it
        ''' was unless it is set explicitly.
        ''' </summary>
        Public Property KuriireTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.KuriireTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'KuriireTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB05x02.KuriireTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the TorikuzushiHojinZei cell. The getter returns the stored Object,
        ''' DBNull included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTorikuzushiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Any object is passed on to the DataRow indexer, so the column's DataType decides
                ' whether the value is converted, stored or rejected with an exception.
                Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace

' Extends the M_HtsB06x24 row type of the HtsB06x24Data dataset with a pair of accessors for most
' columns. The N-prefixed Object property reads and writes the raw cell, including DBNull. The
' typed Decimal or Boolean property passes the raw cell through NullReplace.NDec or
' NullReplace.NBool. Each accessor reaches its cell by indexing the row with the ColumnName of a
' column taken from tableM_HtsB06x24, so both members of a pair touch the same cell. Writes go
' straight into the row under the DataRow's normal conversion, edit and event rules, and a typed
' getter turns an InvalidCastException into a StrongTypingException naming the table and column.
Option Explicit On
Option Strict Off

Imports System
Imports System.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x24Data
    Inherits DataSet
    
    Partial Public Class M_HtsB06x24Row
        Inherits DataRow
        
        ''' <summary>
        ''' TekiyoKahiKbn has only the typed form here, so an empty cell reads as whatever
        ''' NullReplace.NBool makes of it; a caller that must tell an empty cell from False has to
        ''' test the row itself, for example with IsNull on the column.
        ''' </summary>
        Public Property TekiyoKahiKbn() As Boolean
            Get
                ' The Try wraps both the indexer read and the conversion, so only an
                ' InvalidCastException from either step is rewrapped; any other exception, such as
                ' the ArgumentException for an unknown column name, passes through unchanged.
                Try 
                    ' Indexing by ColumnName makes the row look the column up by name on every
                    ' read; the name is taken from the column object, so a renamed column is still
                    ' found. Under Option Strict Off any conversion of NBool's result to Boolean
                    ' happens implicitly here, inside the Try.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.TekiyoKahiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original exception is kept as the inner exception, and the Japanese
                    ' message names table M_HtsB06x24 and column TekiyoKahiKbn so the failing cell
                    ' can be identified.
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'TekiyoKahiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Boolean is boxed and handed to the DataRow, which converts it to the
                ' column's DataType; because the parameter is a Boolean, this setter can never put
                ' DBNull into the cell.
                Me(Me.tableM_HtsB06x24.TekiyoKahiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NKoyoshaKyuyoGaku exposes the same cell as KoyoshaKyuyoGaku without conversion, so an
        ''' empty cell comes back as DBNull.Value. Assigning DBNull.Value here is how the cell is
        ''' emptied, which the Decimal property cannot do. DebuggerNonUserCode makes the debugger
        ''' step over this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoGaku() As Object
            Get
                ' Returns the stored object itself, for example a boxed 1500.5 after
                ' KoyoshaKyuyoGaku = 1500.5D, or DBNull.Value for an empty cell; callers must test
                ' for DBNull before casting.
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                ' Any object is accepted at compile time. The DataRow converts it to the column's
                ' DataType on assignment and throws an ArgumentException if it cannot.
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the cell behind NKoyoshaKyuyoGaku; what an empty cell yields is decided
        ''' by NullReplace.NDec, not by this property.
        ''' </summary>
        Public Property KoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    ' NDec receives the raw object with DBNull included. Its result reaches the
                    ' caller as Decimal, with any needed conversion done implicitly under Option
                    ' Strict Off inside the Try.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught; an exception of another type raised by
                    ' the conversion, such as OverflowException, reaches the caller unwrapped.
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Decimal can never be DBNull, so writing through this setter always leaves a
                ' value in the cell; to empty it, assign DBNull.Value through NKoyoshaKyuyoGaku.
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner of HikakuKoyoShaKyuyoGaku. Reading it lets a caller distinguish a cell never
        ''' filled from one holding 0, a distinction the Decimal property leaves to
        ''' NullReplace.NDec.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoShaKyuyoGaku() As Object
            Get
                ' The default indexer returns the row's default version: the proposed value while
                ' BeginEdit is open, and the current value otherwise.
                Return Me(Me.tableM_HtsB06x24.HikakuKoyoShaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HikakuKoyoShaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoShaKyuyoGaku() As Decimal
            Get
                Try 
                    ' Reading and conversion share one Try, so the StrongTypingException below
                    ' replaces a cast failure from either step.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.HikakuKoyoShaKyuyoGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HikakuKoyoShaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning raises the table's ColumnChanging and ColumnChanged events, so
                ' handlers can reject or react to the value. Inside BeginEdit the value stays
                ' proposed until EndEdit.
                Me(Me.tableM_HtsB06x24.HikakuKoyoShaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to the ShikyuZokaKoyoshaKyuyoZokaGaku cell; use it when DBNull must be
        ''' read or written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikyuZokaKoyoshaKyuyoZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ShikyuZokaKoyoshaKyuyoZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ShikyuZokaKoyoshaKyuyoZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikyuZokaKoyoshaKyuyoZokaGaku() As Decimal
            Get
                Try 
                    ' The Try/Catch here is the same as in every other typed getter; only the
                    ' column object and the message text change.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.ShikyuZokaKoyoshaKyuyoZokaGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The message literal is split with & only to keep lines short; the joined
                    ' text names the column in one sentence.
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ShikyuZokaKoyoshaKyuyoZokaGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' The Decimal written here is what the N property above returns afterwards, boxed,
                ' once the DataRow has converted it to the column's type.
                Me(Me.tableM_HtsB06x24.ShikyuZokaKoyoshaKyuyoZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every N accessor, this returns the raw cell object. No scaling, rounding or range
        ''' check is applied to the rate here or in its typed partner.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKyuyoShikyuZokaRate() As Decimal
            Get
                Try 
                    ' The rate comes back as stored, converted only to Decimal; for example, a
                    ' cell holding 0.035 reads as 0.035D, with no percentage conversion in this
                    ' class.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoShikyuZokaRate' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the KoyoshaKyuyoShikyuZokaRateKbn flag. It can hold DBNull, unlike the
        ''' Boolean property, which always returns True or False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKyuyoShikyuZokaRateKbn() As Boolean
            Get
                Try 
                    ' NBool decides what an empty cell or a non-Boolean stored value becomes; the
                    ' getter only rewraps a failed cast.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoShikyuZokaRateKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' The flag and KoyoshaKyuyoShikyuZokaRate live in separate columns, and nothing in
                ' this class keeps the two consistent with each other.
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to the ChoseiKoyoshaKyuyoGaku cell, for reading or storing DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    ' Same read path as KoyoshaKyuyoGaku, but against the ChoseiKoyoshaKyuyoGaku
                    ' column object; the two columns share no storage.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ChoseiKoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' No relation to the other amount columns is computed or checked on write; each
                ' setter stores only its own cell.
                Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to ChoseiHikakuKoyoshaKyuyoGaku; an empty cell reads as DBNull.Value
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiHikakuKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiHikakuKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    ' An InvalidCastException from the read or from NDec becomes a
                    ' StrongTypingException naming ChoseiHikakuKoyoshaKyuyoGaku.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ChoseiHikakuKoyoshaKyuyoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of ChoseiKoyoshaKyuyoShikyuZokaGaku; any object assigned goes to the DataRow's
        ''' column-type conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKoyoshaKyuyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKoyoshaKyuyoShikyuZokaGaku() As Decimal
            Get
                Try 
                    ' The Decimal result carries the stored scale; for example, a cell holding
                    ' 1000.00 reads back as 1000.00D.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ChoseiKoyoshaKyuyoShikyuZokaGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to KeizokuKoyoshaKyuyoShikyuGaku, including DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    ' The Decimal getter for this column follows the same Try/Catch rules as the
                    ' others; only the column object differs.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KeizokuKoyoshaKyuyoShikyuGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of KeizokuKoyoshaHikakuKyuyoShikyuGaku; returns DBNull.Value while the cell is
        ''' empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KeizokuKoyoshaHikakuKyuyoShikyuGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Writing through the Decimal setter leaves the row RowState Modified once the
                ' change is committed to the current version, as with any DataRow assignment.
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to KeizokuKoyoshaKyuyoShikyuZokaGaku, for reading or writing DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaKyuyoShikyuZokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KeizokuKoyoshaKyuyoShikyuZokaGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the KeizokuKoyoshaKyuyoShikyuZokaRate cell, with no rounding applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuZokaRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaKyuyoShikyuZokaRate() As Decimal
            Get
                Try 
                    ' Returned as Decimal exactly as NDec produces it from the stored object; no
                    ' range check is applied to the rate.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KeizokuKoyoshaKyuyoShikyuZokaRate' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of the KeizokuKoyoshaKyuyoShikyuZokaRateKbn flag, able to show or store DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuZokaRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaKyuyoShikyuZokaRateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KeizokuKoyoshaKyuyoShikyuZokaRateKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' Sets only the flag; KeizokuKoyoshaKyuyoShikyuZokaRate is left unchanged.
                Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to KyoikuKunrenhiGaku, the first of the KyoikuKunrenhi columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyoikuKunrenhiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KyoikuKunrenhiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyoikuKunrenhiGaku() As Decimal
            Get
                Try 
                    ' Same NDec conversion and StrongTypingException wrapping as the other Decimal
                    ' properties, applied to the KyoikuKunrenhiGaku column.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KyoikuKunrenhiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KyoikuKunrenhiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of HikakuKyoikuKunrenhiGaku; an empty cell reads as DBNull.Value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKunrenhiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HikakuKyoikuKunrenhiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HikakuKyoikuKunrenhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKunrenhiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.HikakuKyoikuKunrenhiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HikakuKyoikuKunrenhiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HikakuKyoikuKunrenhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to KyoikuKunrenhiZokaGaku. It is not derived from KyoikuKunrenhiGaku and
        ''' HikakuKyoikuKunrenhiGaku here; each column holds whatever was last assigned to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyoikuKunrenhiZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyoikuKunrenhiZokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KyoikuKunrenhiZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the KyoikuKunrenhiZokaRate cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyoikuKunrenhiZokaRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyoikuKunrenhiZokaRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KyoikuKunrenhiZokaRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of the KyoikuKunrenhiZokaRateKbn flag, able to hold DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyoikuKunrenhiZokaRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyoikuKunrenhiZokaRateKbn() As Boolean
            Get
                Try 
                    ' NBool supplies the Boolean for this flag; a failed cast is reported as a
                    ' StrongTypingException naming KyoikuKunrenhiZokaRateKbn.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KyoikuKunrenhiZokaRateKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KyoikuKunrenhiZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to KoyoshaKyuyoHiKyoikuKunrenhiRate; it returns the stored ratio as it
        ''' is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoHiKyoikuKunrenhiRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKyuyoHiKyoikuKunrenhiRate() As Decimal
            Get
                Try 
                    ' No division happens here; the ratio is read from its own column, so a value
                    ' written to KoyoshaKyuyoGaku or KyoikuKunrenhiGaku does not change it.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoHiKyoikuKunrenhiRate' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of the KoyoshaKyuyoHiKyoikuKunrenhiRateKbn flag, and the only way to set or see
        ''' DBNull in it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoHiKyoikuKunrenhiRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKyuyoHiKyoikuKunrenhiRateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoHiKyoikuKunrenhiRateKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Stores only this flag, in its own cell; this setter does not touch
                ' KoyoshaKyuyoHiKyoikuKunrenhiRate.
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoHiKyoikuKunrenhiRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

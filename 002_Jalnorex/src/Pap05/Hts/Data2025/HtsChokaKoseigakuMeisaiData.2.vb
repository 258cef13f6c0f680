' Adds to the typed row of the M_HtsChokaKoseigakuMeisai table a pair of accessors for each
' column: an N-prefixed Object property that reads and writes the raw cell, DBNull included, and a
' typed property that converts the cell to Boolean, Decimal or Date. Every accessor reaches its
' cell through the row's name indexer, using the ColumnName of a column object held by the row's
' table field, so both members of a pair always touch the same cell. Boolean and Decimal reads
' pass the raw cell to NullReplace.NBool or NullReplace.NDec, Date reads use CType, and an
' InvalidCastException from any of them is rethrown as a StrongTypingException. The typed setters
' take value types, so storing or clearing DBNull is only possible through the Object accessors.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The DebuggerNonUserCode and GeneratedCode attributes mark this Object accessor, so the
        ''' debugger steps over it; the typed Boolean accessor that follows carries neither
        ''' attribute, so the debugger steps into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoTo1Kbn() As Object
            Get
                ' Returns the cell as stored, so an empty cell yields DBNull.Value instead of
                ' throwing; test it with IsDBNull before relying on the Boolean property of the
                ' same name.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1KbnColumn.ColumnName)
            End Get
            Set
                ' Because the parameter is typed Object, this setter is the one way in the pair to
                ' put DBNull.Value back into the cell; the DataRow converts any other value to the
                ' column's DataType or throws ArgumentException.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view over the same cell as NChushoTokuteiKeieiKojoJigyonendoTo1Kbn, located by the
        ''' same ColumnName, so a write through either accessor is seen by the other.
        ''' </summary>
        Public Property ChushoTokuteiKeieiKojoJigyonendoTo1Kbn() As Boolean
            Get
                Try 
                    ' The cell is handed to NullReplace.NBool rather than cast directly, so what
                    ' an empty cell produces here is decided by NBool; only an
                    ' InvalidCastException that escapes it reaches the catch below.
                    Return NullReplace.NBool(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException; the message
                    ' names the table and column and says the value is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoTo1Kbn"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' value is a Boolean, so this setter writes only True or False; passing Nothing
                ' converts to False before the assignment, never to DBNull.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoTokiKojoKanogaku1() As Object
            Get
                ' ColumnName is read from the column object on every call, so the cell is found by
                ' the column's current name in the table's Columns collection.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1Column.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here empties the cell; the Decimal property of the same
                ' name then passes that DBNull to NullReplace.NDec on its next read.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoTokiKojoKanogaku1() As Decimal
            Get
                Try 
                    ' A Decimal return cannot carry DBNull, so if NDec maps an empty cell to a
                    ' number, callers cannot tell it from a stored one; read
                    ' NChushoTokuteiKeieiKojoTokiKojoKanogaku1 when that difference matters.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated; any other exception from NDec or
                    ' from the indexer, such as an ArgumentException for an unknown column name,
                    ' passes through unwrapped.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoTokiKojoKanog"& _ 
                            "aku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Passing Nothing converts to 0D before the assignment, so this setter cannot
                ' clear the cell; use NChushoTokuteiKeieiKojoTokiKojoKanogaku1 with DBNull.Value
                ' for that.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn() As Object
            Get
                ' Returns the boxed cell value or DBNull.Value, with no conversion.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with NChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn above; both reach the cell
        ''' through the same column object, so reads and writes from either side meet in one cell.
        ''' </summary>
        Public Property ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoTokiKojoKanog"& _ 
                            "aku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, which raises the table's
                ' ColumnChanging and ColumnChanged events and moves an Unchanged row to Modified.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoChokaKoseigaku1() As Object
            Get
                ' Raw read; use it before the Decimal property when an empty cell must be told
                ' apart from a stored number.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoChokaKoseigaku1() As Decimal
            Get
                Try 
                    ' NullReplace.NDec receives the raw object, which may be DBNull.Value, a value
                    ' of the column's DataType, or whatever the DataRow accepted through the N
                    ' setter.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoChokaKoseiga"& _ 
                            "ku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Example: assigning 1500.5D passes a boxed Decimal to the indexer; reading
                ' NChushoTokuteiKeieiKojoChokaKoseigaku1 afterwards returns the stored value in
                ' the column's DataType.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoFrom2() As Object
            Get
                ' The From2 date cell is returned as stored; DBNull.Value here means the Date
                ' property below will throw on read.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2Column.ColumnName)
            End Get
            Set
                ' Set DBNull.Value here to clear the date, which the Date setter cannot do.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoFrom2() As Date
            Get
                Try 
                    ' Date reads use CType directly instead of a NullReplace helper, and
                    ' CType(DBNull.Value, Date) throws InvalidCastException, so an empty cell
                    ' turns into a StrongTypingException from the catch.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' Example: a new row whose ChushoTokuteiKeieiKojoJigyonendoFrom2 was never
                    ' assigned holds DBNull unless the column has a DefaultValue, so reading this
                    ' property throws with this message.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoFro"& _ 
                            "m2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' value is a Date; assigning Nothing stores Date.MinValue rather than DBNull.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoFrom2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn() As Boolean
            Get
                Try 
                    ' Same NBool path as the first-period Kbn property; the two periods are
                    ' separate columns and never read each other's cells.
                    Return NullReplace.NBool(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoFro"& _ 
                            "m2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes only True or False; to mark this Kbn cell empty, assign DBNull.Value
                ' through NChushoTokuteiKeieiKojoJigyonendoFrom2Kbn.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoTo2() As Object
            Get
                ' Check this raw value for DBNull before reading
                ' ChushoTokuteiKeieiKojoJigyonendoTo2, which cannot represent an empty date.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoTo2() As Date
            Get
                Try 
                    ' As with the From2 getter, an empty To2 cell is reported only by throwing;
                    ' code that may meet partly filled rows should test the N accessor first.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoTo"& _ 
                            "2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The rule from the From2 setter holds here too: Nothing becomes Date.MinValue,
                ' and the DataRow stores it as an ordinary date.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoTo2Kbn() As Object
            Get
                ' Raw Object read of the To2 Kbn cell, returning DBNull.Value when nothing is
                ' stored.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoTo2Kbn() As Boolean
            Get
                Try 
                    ' Converts through NullReplace.NBool; the catch fires only when NBool throws
                    ' InvalidCastException for the cell's content.
                    Return NullReplace.NBool(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoTo"& _ 
                            "2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoTokiKojoKanogaku2() As Object
            Get
                ' Returns the second-period amount cell unconverted, so DBNull survives for the
                ' caller to test.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoTokiKojoKanogaku2() As Decimal
            Get
                Try 
                    ' Reads the same cell as NChushoTokuteiKeieiKojoTokiKojoKanogaku2, converting
                    ' it with NDec; writing through one accessor and reading through the other is
                    ' consistent because both use this column's ColumnName.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoTokiKojoKanog"& _ 
                            "aku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn() As Object
            Get
                ' DBNull.Value or the stored Boolean-typed value comes back boxed; nothing is
                ' converted here.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn() As Boolean
            Get
                Try 
                    ' The typed Kbn read differs from the raw one only by the NBool conversion and
                    ' the exception translation.
                    Return NullReplace.NBool(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoTokiKojoKanog"& _ 
                            "aku2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiKojoKanogaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoTokiChokaKoseigaku2() As Object
            Get
                ' Raw access to the TokiChokaKoseigaku2 cell; the typed property below is the
                ' Decimal view of this same cell.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiChokaKoseigaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoTokiChokaKoseigaku2() As Decimal
            Get
                Try 
                    ' A failed NDec conversion surfaces as StrongTypingException, so callers
                    ' catching InvalidCastException here will not see it.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiChokaKoseigaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoTokiChokaKose"& _ 
                            "igaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoKojoKanogakuZenkiKei() As Object
            Get
                ' Returns the ZenkiKei cell as stored, DBNull included.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    ' The Decimal read goes through NullReplace.NDec like every other amount
                    ' column on this row.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoKojoKanogaku"& _ 
                            "ZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal setter overwrites the cell unconditionally; the row keeps whatever
                ' was last assigned until AcceptChanges or RejectChanges is called on it.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei() As Object
            Get
                ' Raw read, suited to copying the cell to another row unchanged, DBNull included,
                ' without a Decimal round trip.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    ' An InvalidCastException from NDec is rewrapped with this column's name, so
                    ' the StrongTypingException identifies which cell failed.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoChokaKoseiga"& _ 
                            "kuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom1() As Object
            Get
                ' The KyuyoUp date columns follow the same raw and typed split as the
                ' ChushoTokuteiKeieiKojo dates above.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom1() As Date
            Get
                Try 
                    ' CType to Date throws for DBNull.Value, so this getter fails on any row where
                    ' the From1 cell is empty.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom1' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo1() As Object
            Get
                ' Returns DBNull.Value for an empty To1 cell, where the Date property would throw
                ' instead.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo1() As Date
            Get
                Try 
                    ' Same direct CType as the other Date getters; no NullReplace helper is
                    ' involved, so there is no substitute value for an empty cell.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku1() As Object
            Get
                ' Object access to the KyuyoUpKojoKanogaku1 cell, the only accessor of the pair
                ' that can store or read DBNull.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku1() As Decimal
            Get
                Try 
                    ' NDec converts the raw cell; a stored Decimal such as 2500D is returned as
                    ' 2500 only if NDec passes Decimal values through, which is decided in
                    ' NullReplace.
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Nothing passed here arrives as 0D, so the cell is set to zero rather than
                ' cleared.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom2() As Date
            Get
                Try 
                    ' An empty From2 cell makes the CType throw, which reaches callers as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning a Date here replaces any DBNull previously written through
                ' NKyuyoUpKojoJigyonendoFrom2.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo2() As Date
            Get
                Try 
                    ' Reads the To2 date with the same direct CType; test
                    ' NKyuyoUpKojoJigyonendoTo2 for DBNull to avoid the exception.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku2() As Object
            Get
                ' Returns the KyuyoUpKojoKanogaku2 cell unconverted, DBNull.Value when empty.
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku2Column.ColumnName)
            End Get
            Set
                ' Accepts any Object the DataRow can convert to the column's DataType, and
                ' DBNull.Value to clear the cell.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

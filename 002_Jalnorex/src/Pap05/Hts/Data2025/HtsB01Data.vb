' Provides typed access to one row of the M_HtsB01 table inside the HtsB01Data DataSet, giving
' each column two accessors that share the same cell. The N-prefixed properties read and write the
' raw Object in the cell, so DBNull.Value or any boxed value passes through unchanged. Their
' unprefixed twins pass that raw value to NullReplace.NDec or NullReplace.NBool and return a
' Decimal or a Boolean. Every accessor finds its column through the tableM_HtsB01 field and that
' column's ColumnName, so the row must belong to a table whose columns carry those names. A value
' written through one form of a column can be read back through the other.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.Data
Namespace Pap05.Hts.Data2025
Partial Public Class HtsB01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB01Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' With Just My Code enabled, DebuggerNonUserCodeAttribute makes the debugger treat this
        ''' accessor as non-user code and step over it. Each N-prefixed accessor below carries the
        ''' same pair of attributes; the typed accessors carry none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChihoHojinZei() As Object
            Get
                ' Returns the cell exactly as stored, with no conversion, so an empty cell comes
                ' back as DBNull.Value and the caller must test for that before casting.
                Return Me(Me.tableM_HtsB01.ChihoChihoHojinZeiColumn.ColumnName)
            End Get
            Set
                ' Use this setter with DBNull.Value to empty the cell, because the Decimal setter
                ' of ChihoChihoHojinZei can only store a number. The DataRow indexer converts the
                ' value to the column's DataType and raises ArgumentException if it cannot.
                Me(Me.tableM_HtsB01.ChihoChihoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･地方法人税
        Public Property ChihoChihoHojinZei() As Decimal
            Get
                ' Only an InvalidCastException from the conversion is turned into a
                ' StrongTypingException. Any other exception passes out unchanged, such as an
                ' ArgumentException when the column name is not found.
                Try 
                    ' The raw cell is fetched first and then handed to NullReplace.NDec, so the
                    ' Decimal this returns for an empty cell is whatever that helper produces.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoChihoHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as InnerException, so its real cause is
                    ' still visible under the fixed message that names the table and the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoChihoHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal boxes it into the cell. On an Unchanged row this moves
                ' RowState to Modified, so GetChanges and AcceptChanges on the DataSet will see
                ' the write.
                Me(Me.tableM_HtsB01.ChihoChihoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoRyuhoHojinZei() As Object
            Get
                ' A caller that must tell an empty cell from a stored amount should read this
                ' Object form, because the Decimal twin only returns what NDec yields.
                Return Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･留保法人税
        Public Property ChihoRyuhoHojinZei() As Decimal
            Get
                Try 
                    ' The declared return type is Decimal, so no DBNull can leave this getter: an
                    ' empty cell either becomes NDec's result or ends in an exception.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoRyuhoHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Example: ChihoRyuhoHojinZei = 250000D stores a boxed 250000, and
                ' NChihoRyuhoHojinZei then returns that value after conversion to the column's
                ' DataType.
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShotokuHojinZei() As Object
            Get
                ' While an edit opened by BeginEdit is pending, the indexer returns the proposed
                ' value; otherwise it returns the current value, never the original one.
                Return Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･所得割法人税
        Public Property ChihoShotokuHojinZei() As Decimal
            Get
                Try 
                    ' The lookup by ColumnName runs on each call, so a renamed column breaks this
                    ' getter only at run time, with an ArgumentException that is outside the
                    ' catch.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoShotokuHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter checks no sign and no range, so a negative or zero amount is stored
                ' exactly as given.
                Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoForeignShotokuKojoGaku() As Object
            Get
                ' If the row has been deleted and the deletion not yet accepted, the indexer
                ' throws DeletedRowInaccessibleException here, as it does in every accessor of
                ' this class.
                Return Me(Me.tableM_HtsB01.ChihoForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･控除額
        Public Property ChihoForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    ' The StrongTypingException below only replaces a cast failure; a failure to
                    ' resolve the column name is not wrapped.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoForeignShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoForeignShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Each write goes through the DataRow indexer, so ColumnChanging and ColumnChanged
                ' handlers on the owning table see it and can adjust the proposed value.
                Me(Me.tableM_HtsB01.ChihoForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoForeignZeiColumn.ColumnName)
            End Get
            Set
                ' If the column has AllowDBNull set to False, writing DBNull.Value here raises
                ' NoNullAllowedException instead of emptying the cell.
                Me(Me.tableM_HtsB01.ChihoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･外国税額
        Public Property ChihoForeignZei() As Decimal
            Get
                Try 
                    ' The property shares its cell with NChihoForeignZei, so a value stored
                    ' through either one is what NDec receives here.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoForeignZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Under Option Strict Off, the incoming Decimal needs no explicit cast before it
                ' is boxed into the Object cell.
                Me(Me.tableM_HtsB01.ChihoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoForeignZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoForeignZeiKbnColumn.ColumnName)
            End Get
            Set
                ' This column holds a flag: its typed twin converts through NBool rather than
                ' NDec, but the raw form here returns whatever is stored, including DBNull.Value.
                Me(Me.tableM_HtsB01.ChihoForeignZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･外国税額区分
        Public Property ChihoForeignZeiKbn() As Boolean
            Get
                Try 
                    ' NullReplace.NBool is used because the property returns Boolean; as in the
                    ' Decimal getters, only an InvalidCastException from that call is rewrapped.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ChihoForeignZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoForeignZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Example: ChihoForeignZeiKbn = True stores a boxed True, and NChihoForeignZeiKbn
                ' then returns it. To empty the flag again, use the Object setter with
                ' DBNull.Value.
                Me(Me.tableM_HtsB01.ChihoForeignZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKasoKeiriKojoZei() As Object
            Get
                ' Reading through this Object form never raises StrongTypingException; only the
                ' typed twin does, and only when its conversion fails with InvalidCastException.
                Return Me(Me.tableM_HtsB01.ChihoKasoKeiriKojoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKasoKeiriKojoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･仮装経理の控除額
        Public Property ChihoKasoKeiriKojoZei() As Decimal
            Get
                Try 
                    ' The typed value is computed on each read, with no cached copy, so a change
                    ' made through NChihoKasoKeiriKojoZei is visible here at once.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKasoKeiriKojoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKasoKeiriKojoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A ReadOnly column makes the indexer raise ReadOnlyException on this write, and
                ' nothing in this setter checks for that case.
                Me(Me.tableM_HtsB01.ChihoKasoKeiriKojoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoSashihikiHojinZei() As Object
            Get
                ' The raw accessor keeps the cell's exact stored type, which may differ from
                ' Decimal if the column's DataType is not Decimal.
                Return Me(Me.tableM_HtsB01.ChihoSashihikiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoSashihikiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･差引地方法人税額
        Public Property ChihoSashihikiHojinZei() As Decimal
            Get
                Try 
                    ' Whatever number the cell holds is passed on as NDec returns it; the getter
                    ' does no rounding and no scaling of its own.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoSashihikiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoSashihikiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes inside BeginEdit stay proposed until EndEdit, and CancelEdit drops them,
                ' so readers in between see the proposed value.
                Me(Me.tableM_HtsB01.ChihoSashihikiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChukanHojinZei() As Object
            Get
                ' An unchanged row returns its current cell value; nothing here falls back to the
                ' original version kept for change tracking.
                Return Me(Me.tableM_HtsB01.ChihoChukanHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoChukanHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･中間納付額
        Public Property ChihoChukanHojinZei() As Decimal
            Get
                Try 
                    ' Every typed getter that uses NDec handles its cell in the same way: fetch by
                    ' name, convert, and rewrap only a cast failure.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoChukanHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoChukanHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoChukanHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChukanHojinZeiKbn() As Object
            Get
                ' This is the raw form of a flag column, so it can return True, False or
                ' DBNull.Value depending on what was last stored.
                Return Me(Me.tableM_HtsB01.ChihoChukanHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoChukanHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･中間納付額区分
        Public Property ChihoChukanHojinZeiKbn() As Boolean
            Get
                Try 
                    ' A Boolean return leaves no room for an unset state: an empty flag becomes
                    ' whatever NBool yields, so the Object twin is the only way to detect it.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ChihoChukanHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoChukanHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The incoming Boolean is boxed, and the indexer converts it to the column's
                ' DataType, raising ArgumentException if the types do not fit.
                Me(Me.tableM_HtsB01.ChihoChukanHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKakuteiHojinZei() As Object
            Get
                ' The getter has no side effects, so it can be called any number of times without
                ' changing RowState.
                Return Me(Me.tableM_HtsB01.ChihoKakuteiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKakuteiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･確定法人税額
        Public Property ChihoKakuteiHojinZei() As Decimal
            Get
                Try 
                    ' A StrongTypingException raised here always names ChihoKakuteiHojinZei in its
                    ' message, even though the cast failure itself comes from NDec.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKakuteiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKakuteiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Example: ChihoKakuteiHojinZei = 0D stores a real zero, which the raw accessor
                ' returns as a boxed 0 and not as DBNull.Value.
                Me(Me.tableM_HtsB01.ChihoKakuteiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoForeignZeiKampuZei() As Object
            Get
                ' Callers that copy this value into another row should use this Object form so
                ' that an empty cell stays empty in the copy.
                Return Me(Me.tableM_HtsB01.ChihoForeignZeiKampuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoForeignZeiKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･外国税額の還付
        Public Property ChihoForeignZeiKampuZei() As Decimal
            Get
                Try 
                    ' The getter converts only the cell of its own column and does not combine it
                    ' with any other amount in the row.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoForeignZeiKampuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoForeignZeiKampuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing the same value again still goes through the indexer, so the column
                ' events fire for that write as well.
                Me(Me.tableM_HtsB01.ChihoForeignZeiKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChukanNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoChukanNofuGakuColumn.ColumnName)
            End Get
            Set
                ' Assigning Nothing through this Object setter hands Nothing to the DataRow
                ' indexer, which stores the column's empty value rather than any amount.
                Me(Me.tableM_HtsB01.ChihoChukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･中間納付還付税額
        Public Property ChihoChukanNofuGaku() As Decimal
            Get
                Try 
                    ' Only the ChihoChukanNofuGaku column is read here, even though
                    ' ChihoChukanHojinZei and its flag are stored in separate cells of the same
                    ' row.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoChukanNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoChukanNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal is stored as given, positive or negative, and no sign is enforced.
                Me(Me.tableM_HtsB01.ChihoChukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKampuZeiSoto() As Object
            Get
                ' This raw form lets a caller tell an amount that was never entered (DBNull.Value)
                ' apart from an entered zero.
                Return Me(Me.tableM_HtsB01.ChihoKampuZeiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･還付金額のうち還付税額以外の金額（外）
        Public Property ChihoKampuZeiSoto() As Decimal
            Get
                Try 
                    ' When NDec cannot produce a Decimal from the cell and raises
                    ' InvalidCastException, the caller receives a StrongTypingException that names
                    ' this column.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKampuZeiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKampuZeiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Changing this amount does not update ChihoKampuZeiSotoKbn; the two cells are
                ' written independently.
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKampuZeiSotoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKampuZeiSotoKbnColumn.ColumnName)
            End Get
            Set
                ' Storing DBNull.Value here clears the flag cell, and the Boolean twin then
                ' returns whatever NBool gives for DBNull.
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･還付金区分（外）
        Public Property ChihoKampuZeiSotoKbn() As Boolean
            Get
                Try 
                    ' The flag is converted on each read through NBool, so its result always
                    ' reflects the cell as it stands at that moment.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ChihoKampuZeiSotoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKampuZeiSotoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKampuZeiSotoZenkiLimit() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenkiLimitColumn.ColumnName)
            End Get
            Set
                ' A write here touches only its own cell and does not change the related
                ' ChihoKampuZeiSotoZenzenkiLimit cell.
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenkiLimitColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･前期分に係る利子税を控除して計算した金額
        Public Property ChihoKampuZeiSotoZenkiLimit() As Decimal
            Get
                Try 
                    ' The same fetch, convert and rewrap steps apply; the name in the exception
                    ' message is the only part that differs from the neighbouring getters.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenkiLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKampuZeiSotoZenkiLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenkiLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKampuZeiSotoZenzenkiLimit() As Object
            Get
                ' The raw value may come back as DBNull.Value, so a caller that casts it directly
                ' with CDec must check for DBNull.Value first.
                Return Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenzenkiLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenzenkiLimitColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･前期分及び前期中間分に係る利子税を控除して計算した金額
        Public Property ChihoKampuZeiSotoZenzenkiLimit() As Decimal
            Get
                Try 
                    ' Because this getter reads only its own cell, any relation between this
                    ' amount and ChihoKampuZeiSotoZenkiLimit must be kept by the code that writes
                    ' them.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenzenkiLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKampuZeiSotoZenzenkiLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKampuZeiSotoZenzenkiLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKampuZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKampuZeiColumn.ColumnName)
            End Get
            Set
                ' Example: NChihoKampuZei = DBNull.Value empties the cell; a later read of
                ' NChihoKampuZei returns DBNull.Value, while ChihoKampuZei returns NDec's result
                ' for it.
                Me(Me.tableM_HtsB01.ChihoKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･還付金
        Public Property ChihoKampuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKampuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKampuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning the typed property always stores a number, so after this write the raw
                ' accessor never returns DBNull.Value until something writes DBNull.Value through
                ' it.
                Me(Me.tableM_HtsB01.ChihoKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShuseiNofuZeiTenki() As Object
            Get
                ' This cell is read through the current version only; an amount that was replaced
                ' since the last AcceptChanges is not visible through this accessor.
                Return Me(Me.tableM_HtsB01.ChihoShuseiNofuZeiTenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShuseiNofuZeiTenkiColumn.ColumnName) = value
            End Set
        End Property
        
        '地方･修正申告等により追加納付すべき税額又は還付する金額
        Public Property ChihoShuseiNofuZeiTenki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoShuseiNofuZeiTenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoShuseiNofuZeiTenki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Both signs are accepted, so the stored amount can be positive or negative
                ' without any check here.
                Me(Me.tableM_HtsB01.ChihoShuseiNofuZeiTenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoUnderGaku() As Object
            Get
                ' The raw accessor is what the other code can use to carry this amount over
                ' unchanged, including an empty cell.
                Return Me(Me.tableM_HtsB01.ChushoUnderGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '中小法人税率（年額800万まで）税額
        Public Property ChushoUnderGaku() As Decimal
            Get
                Try 
                    ' Like every Decimal getter here, it lets an ArgumentException from a missing
                    ' column escape without wrapping, since that exception is not an
                    ' InvalidCastException.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChushoUnderGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChushoUnderGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiOverBillion() As Object
            Get
                ' The column is resolved by its ColumnName string through tableM_HtsB01 on each
                ' call, so renaming the DataColumn breaks this accessor at run time.
                Return Me(Me.tableM_HtsB01.TokureiOverBillionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionColumn.ColumnName) = value
            End Set
        End Property
        
        '特例税率（１０億超）税額
        Public Property TokureiOverBillion() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.TokureiOverBillionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TokureiOverBillion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Example: TokureiOverBillion = 1234.56D keeps all decimal places in the boxed
                ' Decimal, unless the column's DataType converts it.
                Me(Me.tableM_HtsB01.TokureiOverBillionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherShotokuGaku() As Object
            Get
                ' Reading this cell never changes it; a value stays as written until one of the
                ' two setters for OtherShotokuGaku replaces it.
                Return Me(Me.tableM_HtsB01.OtherShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        'その他の法人税（税額）
        Public Property OtherShotokuGaku() As Decimal
            Get
                Try 
                    ' The conversion runs through NDec like the other amounts, so an entered zero
                    ' and an empty cell both yield whatever NDec returns for them.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.OtherShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'OtherShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoUnderRate() As Object
            Get
                ' This column is reached through the raw Object accessor only, so callers receive
                ' the stored value, DBNull.Value included, and do their own conversion.
                Return Me(Me.tableM_HtsB01.ChushoUnderRateColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off, any value can be passed here; the indexer converts it to
                ' the column's DataType or raises ArgumentException.
                Me(Me.tableM_HtsB01.ChushoUnderRateColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

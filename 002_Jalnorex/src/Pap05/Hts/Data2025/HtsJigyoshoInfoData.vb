Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsJigyoshoInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsJigyoshoInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Passed to the DataSet base constructor as the DataSetName, so every set built here
        ''' carries this name. It is public so that other code can refer to the same identifier
        ''' without repeating the string.
        ''' </summary>
        Public Const TypeDataSetId As String = "HtsJigyoshoInfoData"

        ''' <summary>
        ''' Builds the set with its single table already added. Callers never add M_HtsJigyoshoInfo
        ''' themselves, and the M_HtsJigyoshoInfo property returns a usable table only because this
        ''' step has run.
        ''' </summary>
        Public Sub New()
            MyBase.New(TypeDataSetId)
            ' The table takes its name from M_HtsJigyoshoInfoDataTable's own constructor. That
            ' name must stay equal to the string the M_HtsJigyoshoInfo property looks up, or the
            ' table is added but can no longer be found through that property.
            Me.Tables.Add(New M_HtsJigyoshoInfoDataTable())
        End Sub

        ''' <summary>
        ''' Typed access to the one table in the set. Each call looks the table up again by name
        ''' instead of reading a cached field, so the result always reflects what is currently in
        ''' Tables.
        ''' </summary>
        Public ReadOnly Property M_HtsJigyoshoInfo() As M_HtsJigyoshoInfoDataTable
            Get
                ' The lookup is by name, and DataTableCollection returns Nothing for a name it
                ' does not hold. If this string and the one in the table's constructor drift
                ' apart, the property returns Nothing and callers fail later with a null
                ' reference. The CType would also throw if a table of another class were stored
                ' under this name.
                Return CType(Me.Tables("M_HtsJigyoshoInfo"), M_HtsJigyoshoInfoDataTable)
            End Get
        End Property

        ''' <summary>
        ''' A TypedDataTable whose row type is M_HtsJigyoshoInfoRow. Its constructor fixes the
        ''' column list, and each property of the row class reads and writes one of these columns by
        ''' its string name.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsJigyoshoInfoDataTable
            Inherits TypedDataTable(Of M_HtsJigyoshoInfoRow)

            ''' <summary>
            ''' Defines every column by name and type. The row class reaches columns by these same
            ''' strings, so renaming or retyping a column here must be matched in its row property.
            ''' A name that exists only in the row class compiles but fails at run time when that
            ''' property is first used.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsJigyoshoInfo")
                ' Columns are added with the DataColumn defaults, AllowDBNull True and no
                ' DefaultValue. Each column of a newly created row therefore holds DBNull.Value
                ' until it is set, which is why most row properties come with IsNull and SetNull
                ' members.
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                ' This Date column is read by a getter that casts directly instead of going
                ' through a helper, so its null state matters more than for the other columns.
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("Shurui", GetType(String))
                Me.Columns.Add("Todoufuken", GetType(String))
                Me.Columns.Add("Shichoson", GetType(String))
                Me.Columns.Add("ShichosonCode", GetType(String))
                ' Third key column. It is an Integer, so rows numbered 1 and 2 under the same
                ' JimushoID and NaibuID are separate rows.
                Me.Columns.Add("JigyoshoNumber", GetType(Integer))
                Me.Columns.Add("JigyoshoName", GetType(String))
                ' Decimal columns, this one and the amount columns below, keep exact decimal
                ' values. Their row getters read through NDec and their setters take a Decimal.
                Me.Columns.Add("Juminzei", GetType(Decimal))
                Me.Columns.Add("Jugyoshasu", GetType(Decimal))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Tsukisu", GetType(Integer))
                ' Boolean flag column, read through NBool like the four Kbn columns further down.
                ' Because the typed getter always returns True or False, only the matching IsNull
                ' method shows whether a flag is actually null.
                Me.Columns.Add("JigyoshosuKbn", GetType(Boolean))
                Me.Columns.Add("Jigyoshosu", GetType(Decimal))
                Me.Columns.Add("Jugyoshasu2", GetType(Decimal))
                Me.Columns.Add("Jigyozei", GetType(Decimal))
                ' From here through JigyoShunyuTotal, the columns come in Up, Down and Total
                ' groups. Each is an independent column, and neither this table nor its row
                ' computes a Total from its Up and Down. Code that changes one part must therefore
                ' write the total itself.
                Me.Columns.Add("JigyoShotoku400UnderUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku400UnderDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku400UnderTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800UnderUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800UnderDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800UnderTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800OverUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800OverDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800OverTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShotokuUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotokuDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotokuTotal", GetType(Decimal))
                Me.Columns.Add("JigyoFukakachiUp", GetType(Decimal))
                Me.Columns.Add("JigyoFukakachiDown", GetType(Decimal))
                Me.Columns.Add("JigyoFukakachiTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShihonkinUp", GetType(Decimal))
                Me.Columns.Add("JigyoShihonkinDown", GetType(Decimal))
                Me.Columns.Add("JigyoShihonkinTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShunyuUp", GetType(Decimal))
                Me.Columns.Add("JigyoShunyuDown", GetType(Decimal))
                Me.Columns.Add("JigyoShunyuTotal", GetType(Decimal))
                Me.Columns.Add("DofukenBunkatsuKijunNin", GetType(Decimal))
                Me.Columns.Add("DofukenBunkatsuStandard", GetType(Decimal))
                ' First key column, and the first argument of
                ' FindByJimushoIDNaibuIDJigyoshoNumber.
                Me.Columns.Add("JimushoID", GetType(String))
                ' Second key column. Like JigyoshoNumber it is an Integer, so swapping the two in
                ' a Find call still compiles but looks for a different row.
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("MatsujitsuKbn", GetType(Boolean))
                Me.Columns.Add("ShuJigyoshoKbn", GetType(Boolean))
                Me.Columns.Add("JigyozeiKbn", GetType(Boolean))
                Me.Columns.Add("JuminzeiKbn", GetType(Boolean))
                Me.Columns.Add("JigyoBunkatsuKijunTotalUp", GetType(Decimal))
                Me.Columns.Add("JigyoBunkatsuKijunTotalDown", GetType(Decimal))
                Me.Columns.Add("JigyoBunkatsuKijunTotal", GetType(Decimal))
                ' Byte array column. Its row getter casts with CType, so reading RowVersion on a
                ' row where it was never set throws InvalidCastException.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The office's split information, as the closing's SetBunkatsuKijun reads it (the closing's sort works it
                ' out): its payment destination (3: prefecture and municipality) and levy (1) kinds, its staff for the
                ' prefectural tax's corporate levy and for Tokyo's special wards, its kind in Tokyo (2: special ward, 1:
                ' municipality). The row's property Tokubetsuku is not this column: it is the ward flag 007 reads.
                Me.Columns.Add("BunkatsuNooSaki", GetType(Integer))
                ' These columns are reached through the row indexer by name, for example
                ' row("Fuka"). The value comes back as an Object that is DBNull.Value while the
                ' column is unset.
                Me.Columns.Add("Fuka", GetType(Integer))
                Me.Columns.Add("Hojinzeiwari", GetType(Decimal))
                ' A stored Decimal column that shares its name with the row's computed Integer
                ' Tokubetsuku property. row("Tokubetsuku") reaches this stored value, while
                ' row.Tokubetsuku derives its value from ShichosonCode and Shurui, so the two can
                ' differ.
                Me.Columns.Add("Tokubetsuku", GetType(Decimal))
                Me.Columns.Add("TokubetsuJiminZei", GetType(Integer))
                ' Declares the three key columns in this order: JimushoID, NaibuID,
                ' JigyoshoNumber. FindByJimushoIDNaibuIDJigyoshoNumber passes its arguments in the
                ' same order, so reordering the columns here without changing that call would
                ' compare values against the wrong columns.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "JigyoshoNumber")
            End Sub

            ''' <summary>
            ''' Creates a row with this table's schema that is not yet part of the table. It joins
            ''' the table only when AddM_HtsJigyoshoInfoRow is called, so the key columns can be
            ''' filled in between.
            ''' </summary>
            Public Function NewM_HtsJigyoshoInfoRow() As M_HtsJigyoshoInfoRow
                ' The cast succeeds only if the base TypedDataTable(Of M_HtsJigyoshoInfoRow)
                ' produces rows of that class. A row of any other class would raise
                ' InvalidCastException here.
                Return CType(Me.NewRow(), M_HtsJigyoshoInfoRow)
            End Function

            ''' <summary>
            ''' Attaches a row created by NewM_HtsJigyoshoInfoRow. Rows.Add throws if the row
            ''' belongs to another table or is already in this one. While a primary key is in force,
            ''' a row that repeats an existing JimushoID, NaibuID and JigyoshoNumber is rejected
            ''' with a ConstraintException.
            ''' </summary>
            Public Sub AddM_HtsJigyoshoInfoRow(ByVal row As M_HtsJigyoshoInfoRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of leaving it in the
            ''' Deleted state. Change tracking therefore keeps no pending deletion for it; calling
            ''' row.Delete() is what keeps one.
            ''' </summary>
            Public Sub RemoveM_HtsJigyoshoInfoRow(ByVal row As M_HtsJigyoshoInfoRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Returns the row whose three key values equal the arguments, in the key order
            ''' declared by SetPrimaryKey. For example, ("A01", 0, 2) matches only the row with
            ''' JimushoID "A01", NaibuID 0 and JigyoshoNumber 2.
            ''' </summary>
            Public Function FindByJimushoIDNaibuIDJigyoshoNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoshoNumber As Integer) As M_HtsJigyoshoInfoRow
                ' The result comes straight from the base class's FindRow, with no extra check or
                ' cast in this method.
                Return Me.FindRow(JimushoID, NaibuID, JigyoshoNumber)
            End Function

        End Class

        ''' <summary>
        ''' Each property maps onto one table column by name. Most columns get a typed property that
        ''' reads through a conversion helper, plus an IsNull test and a SetNull writer. Some
        ''' columns also get an N-prefixed Object property that passes the raw stored value through
        ''' unchanged.
        ''' </summary>
        Public Class M_HtsJigyoshoInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor: a row is built from a DataRowBuilder supplied by its table, so
            ''' callers get new rows from NewM_HtsJigyoshoInfoRow rather than by calling New.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Reads through NStr. Use IsLastUpdateUserIDNull to tell a null column from a stored
            ''' string.
            ''' </summary>
            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            ''' <summary>
            ''' Assigning Convert.DBNull is how every SetNull member in this class clears its
            ''' column.
            ''' </summary>
            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Unlike the other getters, this one casts with CType instead of using a helper, so it
            ''' throws InvalidCastException on a null column. A row fresh from
            ''' NewM_HtsJigyoshoInfoRow throws here until a time is set, so check
            ''' IsLastUpdateTimeNull first.
            ''' </summary>
            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            Public Sub SetLastUpdateTimeNull()
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Shurui also feeds the computed Tokubetsuku property, which yields 0 whenever Shurui
            ''' is "3".
            ''' </summary>
            Public Property Shurui() As String
                Get
                    Return NStr(Me("Shurui"))
                End Get
                Set(ByVal value As String)
                    Me("Shurui") = value
                End Set
            End Property

            Public Function IsShuruiNull() As Boolean
                Return Me.IsNull("Shurui")
            End Function

            Public Sub SetShuruiNull()
                Me("Shurui") = Global.System.Convert.DBNull
            End Sub

            Public Property Todoufuken() As String
                Get
                    Return NStr(Me("Todoufuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todoufuken") = value
                End Set
            End Property

            Public Function IsTodoufukenNull() As Boolean
                Return Me.IsNull("Todoufuken")
            End Function

            Public Sub SetTodoufukenNull()
                Me("Todoufuken") = Global.System.Convert.DBNull
            End Sub

            Public Property Shichoson() As String
                Get
                    Return NStr(Me("Shichoson"))
                End Get
                Set(ByVal value As String)
                    Me("Shichoson") = value
                End Set
            End Property

            Public Function IsShichosonNull() As Boolean
                Return Me.IsNull("Shichoson")
            End Function

            Public Sub SetShichosonNull()
                Me("Shichoson") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' ShichosonCode feeds Tokubetsuku through its first three characters, and
            ''' IsTokubetsukuNull reports this column's null state.
            ''' </summary>
            Public Property ShichosonCode() As String
                Get
                    Return NStr(Me("ShichosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShichosonCode") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw accessor: returns the stored Object, so a null column comes back as DBNull.Value
            ''' instead of going through NStr. Its setter accepts DBNull.Value, which clears the
            ''' column. The other N-prefixed properties below behave the same way for their own
            ''' columns.
            ''' </summary>
            Public Property NShichosonCode() As Object
                Get
                    Return Me("ShichosonCode")
                End Get
                Set(ByVal value As Object)
                    Me("ShichosonCode") = value
                End Set
            End Property

            Public Function IsShichosonCodeNull() As Boolean
                Return Me.IsNull("ShichosonCode")
            End Function

            Public Sub SetShichosonCodeNull()
                Me("ShichosonCode") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' 1 when the office lies in Tokyo's special wards (特別区: municipality code "131..."),
            ''' Shurui "3" excepted as in the closing logic, else 0. It follows ShichosonCode: null with it.
            ''' </summary>
            Public ReadOnly Property Tokubetsuku() As Integer
                Get
                    ' Worked cases: ShichosonCode "13101" with Shurui "1" gives 1; the same code
                    ' with Shurui "3" gives 0; "27100" gives 0 whatever Shurui is. Both inputs are
                    ' read through NStr, so use IsTokubetsukuNull, not this getter, to tell
                    ' whether a code was ever set.
                    Return If(ShichosonCode.StartsWith("131") AndAlso Shurui <> "3", 1, 0)
                End Get
            End Property

            ''' <summary>
            ''' Delegates to the ShichosonCode null test only, so a null Shurui does not make this
            ''' return True.
            ''' </summary>
            Public Function IsTokubetsukuNull() As Boolean
                Return IsShichosonCodeNull()
            End Function

            ''' <summary>
            ''' Part of the key that FindByJimushoIDNaibuIDJigyoshoNumber matches. Changing it on a
            ''' row already in the table changes which Find call reaches that row.
            ''' </summary>
            Public Property JigyoshoNumber() As Integer
                Get
                    Return NInt(Me("JigyoshoNumber"))
                End Get
                Set(ByVal value As Integer)
                    Me("JigyoshoNumber") = value
                End Set
            End Property

            Public Property JigyoshoName() As String
                Get
                    Return NStr(Me("JigyoshoName"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoshoName") = value
                End Set
            End Property

            Public Property NJigyoshoName() As Object
                Get
                    Return Me("JigyoshoName")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoshoName") = value
                End Set
            End Property

            Public Function IsJigyoshoNameNull() As Boolean
                Return Me.IsNull("JigyoshoName")
            End Function

            Public Sub SetJigyoshoNameNull()
                Me("JigyoshoName") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The typed getter always yields a Decimal from NDec. Only IsJuminzeiNull, or
            ''' NJuminzei returning DBNull.Value, shows that the column is really empty.
            ''' </summary>
            Public Property Juminzei() As Decimal
                Get
                    Return NDec(Me("Juminzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Juminzei") = value
                End Set
            End Property

            Public Property NJuminzei() As Object
                Get
                    Return Me("Juminzei")
                End Get
                Set(ByVal value As Object)
                    Me("Juminzei") = value
                End Set
            End Property

            Public Function IsJuminzeiNull() As Boolean
                Return Me.IsNull("Juminzei")
            End Function

            Public Sub SetJuminzeiNull()
                Me("Juminzei") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Jugyoshasu and Jugyoshasu2 are separate Decimal columns, and writing one never
            ''' touches the other.
            ''' </summary>
            Public Property Jugyoshasu() As Decimal
                Get
                    Return NDec(Me("Jugyoshasu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jugyoshasu") = value
                End Set
            End Property

            Public Function IsJugyoshasuNull() As Boolean
                Return Me.IsNull("Jugyoshasu")
            End Function

            Public Sub SetJugyoshasuNull()
                Me("Jugyoshasu") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' To clear Tel, assign DBNull.Value through NTel; the typed setter only stores
            ''' strings.
            ''' </summary>
            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            Public Property NTel() As Object
                Get
                    Return Me("Tel")
                End Get
                Set(ByVal value As Object)
                    Me("Tel") = value
                End Set
            End Property

            Public Function IsTelNull() As Boolean
                Return Me.IsNull("Tel")
            End Function

            ''' <summary>
            ''' An Integer column read through NInt. NTsukisu exposes the raw value, including
            ''' DBNull.Value, when the distinction between null and a number matters.
            ''' </summary>
            Public Property Tsukisu() As Integer
                Get
                    Return NInt(Me("Tsukisu"))
                End Get
                Set(ByVal value As Integer)
                    Me("Tsukisu") = value
                End Set
            End Property

            Public Property NTsukisu() As Object
                Get
                    Return Me("Tsukisu")
                End Get
                Set(ByVal value As Object)
                    Me("Tsukisu") = value
                End Set
            End Property

            Public Function IsTsukisuNull() As Boolean
                Return Me.IsNull("Tsukisu")
            End Function

            Public Sub SetTsukisuNull()
                Me("Tsukisu") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The Boolean setter can only store True or False. Returning the flag to null goes
            ''' through SetJigyoshosuKbnNull.
            ''' </summary>
            Public Property JigyoshosuKbn() As Boolean
                Get
                    Return NBool(Me("JigyoshosuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoshosuKbn") = value
                End Set
            End Property

            Public Function IsJigyoshosuKbnNull() As Boolean
                Return Me.IsNull("JigyoshosuKbn")
            End Function

            Public Sub SetJigyoshosuKbnNull()
                Me("JigyoshosuKbn") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' A Decimal count column with a raw NJigyoshosu accessor. Setting the flag
            ''' JigyoshosuKbn does not change this value, and setting this value does not change the
            ''' flag.
            ''' </summary>
            Public Property Jigyoshosu() As Decimal
                Get
                    Return NDec(Me("Jigyoshosu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jigyoshosu") = value
                End Set
            End Property

            Public Property NJigyoshosu() As Object
                Get
                    Return Me("Jigyoshosu")
                End Get
                Set(ByVal value As Object)
                    Me("Jigyoshosu") = value
                End Set
            End Property

            Public Function IsJigyoshosuNull() As Boolean
                Return Me.IsNull("Jigyoshosu")
            End Function

            Public Sub SetJigyoshosuNull()
                Me("Jigyoshosu") = Global.System.Convert.DBNull
            End Sub

            Public Property Jugyoshasu2() As Decimal
                Get
                    Return NDec(Me("Jugyoshasu2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jugyoshasu2") = value
                End Set
            End Property

            Public Function IsJugyoshasu2Null() As Boolean
                Return Me.IsNull("Jugyoshasu2")
            End Function

            Public Sub SetJugyoshasu2Null()
                Me("Jugyoshasu2") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Like Juminzei, this column has an N-prefixed raw accessor alongside its typed
            ''' getter, so callers can pass DBNull.Value through without conversion.
            ''' </summary>
            Public Property Jigyozei() As Decimal
                Get
                    Return NDec(Me("Jigyozei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jigyozei") = value
                End Set
            End Property

            Public Property NJigyozei() As Object
                Get
                    Return Me("Jigyozei")
                End Get
                Set(ByVal value As Object)
                    Me("Jigyozei") = value
                End Set
            End Property

            Public Function IsJigyozeiNull() As Boolean
                Return Me.IsNull("Jigyozei")
            End Function

            Public Sub SetJigyozeiNull()
                Me("Jigyozei") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Start of the Up, Down and Total property groups. Each setter writes only its own
            ''' column, so JigyoShotoku400UnderTotal keeps its old value when Up or Down changes.
            ''' </summary>
            Public Property JigyoShotoku400UnderUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku400UnderUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku400UnderUp") = value
                End Set
            End Property

            Public Function IsJigyoShotoku400UnderUpNull() As Boolean
                Return Me.IsNull("JigyoShotoku400UnderUp")
            End Function

            Public Sub SetJigyoShotoku400UnderUpNull()
                Me("JigyoShotoku400UnderUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku400UnderDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku400UnderDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku400UnderDown") = value
                End Set
            End Property

            Public Function IsJigyoShotoku400UnderDownNull() As Boolean
                Return Me.IsNull("JigyoShotoku400UnderDown")
            End Function

            Public Sub SetJigyoShotoku400UnderDownNull()
                Me("JigyoShotoku400UnderDown") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Stored as given; writing 30 here while Up and Down hold 10 and 15 is accepted as is,
            ''' since nothing checks the sum.
            ''' </summary>
            Public Property JigyoShotoku400UnderTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku400UnderTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku400UnderTotal") = value
                End Set
            End Property

            Public Function IsJigyoShotoku400UnderTotalNull() As Boolean
                Return Me.IsNull("JigyoShotoku400UnderTotal")
            End Function

            Public Sub SetJigyoShotoku400UnderTotalNull()
                Me("JigyoShotoku400UnderTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku800UnderUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800UnderUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800UnderUp") = value
                End Set
            End Property

            Public Function IsJigyoShotoku800UnderUpNull() As Boolean
                Return Me.IsNull("JigyoShotoku800UnderUp")
            End Function

            Public Sub SetJigyoShotoku800UnderUpNull()
                Me("JigyoShotoku800UnderUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku800UnderDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800UnderDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800UnderDown") = value
                End Set
            End Property

            Public Function IsJigyoShotoku800UnderDownNull() As Boolean
                Return Me.IsNull("JigyoShotoku800UnderDown")
            End Function

            Public Sub SetJigyoShotoku800UnderDownNull()
                Me("JigyoShotoku800UnderDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku800UnderTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800UnderTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800UnderTotal") = value
                End Set
            End Property

            Public Function IsJigyoShotoku800UnderTotalNull() As Boolean
                Return Me.IsNull("JigyoShotoku800UnderTotal")
            End Function

            Public Sub SetJigyoShotoku800UnderTotalNull()
                Me("JigyoShotoku800UnderTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku800OverUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800OverUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800OverUp") = value
                End Set
            End Property

            Public Function IsJigyoShotoku800OverUpNull() As Boolean
                Return Me.IsNull("JigyoShotoku800OverUp")
            End Function

            Public Sub SetJigyoShotoku800OverUpNull()
                Me("JigyoShotoku800OverUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku800OverDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800OverDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800OverDown") = value
                End Set
            End Property

            Public Function IsJigyoShotoku800OverDownNull() As Boolean
                Return Me.IsNull("JigyoShotoku800OverDown")
            End Function

            Public Sub SetJigyoShotoku800OverDownNull()
                Me("JigyoShotoku800OverDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku800OverTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800OverTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800OverTotal") = value
                End Set
            End Property

            Public Function IsJigyoShotoku800OverTotalNull() As Boolean
                Return Me.IsNull("JigyoShotoku800OverTotal")
            End Function

            Public Sub SetJigyoShotoku800OverTotalNull()
                Me("JigyoShotoku800OverTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This group follows the same pattern as the bracketed groups above. None of the
            ''' JigyoShotoku columns is derived from another within this row.
            ''' </summary>
            Public Property JigyoShotokuUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotokuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotokuUp") = value
                End Set
            End Property

            Public Function IsJigyoShotokuUpNull() As Boolean
                Return Me.IsNull("JigyoShotokuUp")
            End Function

            Public Sub SetJigyoShotokuUpNull()
                Me("JigyoShotokuUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotokuDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotokuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotokuDown") = value
                End Set
            End Property

            Public Function IsJigyoShotokuDownNull() As Boolean
                Return Me.IsNull("JigyoShotokuDown")
            End Function

            Public Sub SetJigyoShotokuDownNull()
                Me("JigyoShotokuDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotokuTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotokuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotokuTotal") = value
                End Set
            End Property

            Public Function IsJigyoShotokuTotalNull() As Boolean
                Return Me.IsNull("JigyoShotokuTotal")
            End Function

            Public Sub SetJigyoShotokuTotalNull()
                Me("JigyoShotokuTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The JigyoFukakachi group behaves like the JigyoShotoku group: three independent
            ''' Decimal columns, each with its own null test and clear.
            ''' </summary>
            Public Property JigyoFukakachiUp() As Decimal
                Get
                    Return NDec(Me("JigyoFukakachiUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoFukakachiUp") = value
                End Set
            End Property

            Public Function IsJigyoFukakachiUpNull() As Boolean
                Return Me.IsNull("JigyoFukakachiUp")
            End Function

            Public Sub SetJigyoFukakachiUpNull()
                Me("JigyoFukakachiUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoFukakachiDown() As Decimal
                Get
                    Return NDec(Me("JigyoFukakachiDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoFukakachiDown") = value
                End Set
            End Property

            Public Function IsJigyoFukakachiDownNull() As Boolean
                Return Me.IsNull("JigyoFukakachiDown")
            End Function

            Public Sub SetJigyoFukakachiDownNull()
                Me("JigyoFukakachiDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoFukakachiTotal() As Decimal
                Get
                    Return NDec(Me("JigyoFukakachiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoFukakachiTotal") = value
                End Set
            End Property

            Public Function IsJigyoFukakachiTotalNull() As Boolean
                Return Me.IsNull("JigyoFukakachiTotal")
            End Function

            Public Sub SetJigyoFukakachiTotalNull()
                Me("JigyoFukakachiTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The JigyoShihonkin group behaves like the JigyoShotoku group: three independent
            ''' Decimal columns.
            ''' </summary>
            Public Property JigyoShihonkinUp() As Decimal
                Get
                    Return NDec(Me("JigyoShihonkinUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShihonkinUp") = value
                End Set
            End Property

            Public Function IsJigyoShihonkinUpNull() As Boolean
                Return Me.IsNull("JigyoShihonkinUp")
            End Function

            Public Sub SetJigyoShihonkinUpNull()
                Me("JigyoShihonkinUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShihonkinDown() As Decimal
                Get
                    Return NDec(Me("JigyoShihonkinDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShihonkinDown") = value
                End Set
            End Property

            Public Function IsJigyoShihonkinDownNull() As Boolean
                Return Me.IsNull("JigyoShihonkinDown")
            End Function

            Public Sub SetJigyoShihonkinDownNull()
                Me("JigyoShihonkinDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShihonkinTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShihonkinTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShihonkinTotal") = value
                End Set
            End Property

            Public Function IsJigyoShihonkinTotalNull() As Boolean
                Return Me.IsNull("JigyoShihonkinTotal")
            End Function

            Public Sub SetJigyoShihonkinTotalNull()
                Me("JigyoShihonkinTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The JigyoShunyu group behaves like the JigyoShotoku group: three independent Decimal
            ''' columns.
            ''' </summary>
            Public Property JigyoShunyuUp() As Decimal
                Get
                    Return NDec(Me("JigyoShunyuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShunyuUp") = value
                End Set
            End Property

            Public Function IsJigyoShunyuUpNull() As Boolean
                Return Me.IsNull("JigyoShunyuUp")
            End Function

            Public Sub SetJigyoShunyuUpNull()
                Me("JigyoShunyuUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShunyuDown() As Decimal
                Get
                    Return NDec(Me("JigyoShunyuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShunyuDown") = value
                End Set
            End Property

            Public Function IsJigyoShunyuDownNull() As Boolean
                Return Me.IsNull("JigyoShunyuDown")
            End Function

            Public Sub SetJigyoShunyuDownNull()
                Me("JigyoShunyuDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShunyuTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShunyuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShunyuTotal") = value
                End Set
            End Property

            Public Function IsJigyoShunyuTotalNull() As Boolean
                Return Me.IsNull("JigyoShunyuTotal")
            End Function

            Public Sub SetJigyoShunyuTotalNull()
                Me("JigyoShunyuTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Read through NDec like the other amounts, and stored independently of
            ''' DofukenBunkatsuStandard.
            ''' </summary>
            Public Property DofukenBunkatsuKijunNin() As Decimal
                Get
                    Return NDec(Me("DofukenBunkatsuKijunNin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenBunkatsuKijunNin") = value
                End Set
            End Property

            Public Function IsDofukenBunkatsuKijunNinNull() As Boolean
                Return Me.IsNull("DofukenBunkatsuKijunNin")
            End Function

            Public Sub SetDofukenBunkatsuKijunNinNull()
                Me("DofukenBunkatsuKijunNin") = Global.System.Convert.DBNull
            End Sub

            Public Property DofukenBunkatsuStandard() As Decimal
                Get
                    Return NDec(Me("DofukenBunkatsuStandard"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenBunkatsuStandard") = value
                End Set
            End Property

            Public Function IsDofukenBunkatsuStandardNull() As Boolean
                Return Me.IsNull("DofukenBunkatsuStandard")
            End Function

            Public Sub SetDofukenBunkatsuStandardNull()
                Me("DofukenBunkatsuStandard") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' First key column, read through NStr. Changing it on a row already in the table
            ''' changes the key that Find matches.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw accessor for the key, returning the stored Object as is. This is the way to see
            ''' DBNull.Value in JimushoID.
            ''' </summary>
            Public Property NJimushoID() As Object
                Get
                    Return Me("JimushoID")
                End Get
                Set(ByVal value As Object)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' Second key column, read through NInt. NNaibuID returns the raw stored value.
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property NNaibuID() As Object
                Get
                    Return Me("NaibuID")
                End Get
                Set(ByVal value As Object)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' Address has both a typed accessor and an N-prefixed raw accessor, like JigyoshoName
            ''' and Tel.
            ''' </summary>
            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property NAddress() As Object
                Get
                    Return Me("Address")
                End Get
                Set(ByVal value As Object)
                    Me("Address") = value
                End Set
            End Property

            Public Function IsAddressNull() As Boolean
                Return Me.IsNull("Address")
            End Function

            Public Sub SetAddressNull()
                Me("Address") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' A flag read through NBool. SetMatsujitsuKbnNull returns it to DBNull.Value.
            ''' </summary>
            Public Property MatsujitsuKbn() As Boolean
                Get
                    Return NBool(Me("MatsujitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("MatsujitsuKbn") = value
                End Set
            End Property

            Public Function IsMatsujitsuKbnNull() As Boolean
                Return Me.IsNull("MatsujitsuKbn")
            End Function

            Public Sub SetMatsujitsuKbnNull()
                Me("MatsujitsuKbn") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' To clear this flag, assign DBNull.Value through the row indexer,
            ''' row("ShuJigyoshoKbn"); the typed setter only stores True or False.
            ''' </summary>
            Public Property ShuJigyoshoKbn() As Boolean
                Get
                    Return NBool(Me("ShuJigyoshoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ShuJigyoshoKbn") = value
                End Set
            End Property

            Public Function IsShuJigyoshoKbnNull() As Boolean
                Return Me.IsNull("ShuJigyoshoKbn")
            End Function

            ''' <summary>
            ''' JigyozeiKbn and JuminzeiKbn are separate flags from the Jigyozei and Juminzei
            ''' amounts. Setting a flag leaves the amount unchanged.
            ''' </summary>
            Public Property JigyozeiKbn() As Boolean
                Get
                    Return NBool(Me("JigyozeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyozeiKbn") = value
                End Set
            End Property

            Public Function IsJigyozeiKbnNull() As Boolean
                Return Me.IsNull("JigyozeiKbn")
            End Function

            Public Sub SetJigyozeiKbnNull()
                Me("JigyozeiKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property JuminzeiKbn() As Boolean
                Get
                    Return NBool(Me("JuminzeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JuminzeiKbn") = value
                End Set
            End Property

            Public Function IsJuminzeiKbnNull() As Boolean
                Return Me.IsNull("JuminzeiKbn")
            End Function

            Public Sub SetJuminzeiKbnNull()
                Me("JuminzeiKbn") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Last Up, Down and Total group, with the same rule: JigyoBunkatsuKijunTotal is not
            ''' derived from its parts here.
            ''' </summary>
            Public Property JigyoBunkatsuKijunTotalUp() As Decimal
                Get
                    Return NDec(Me("JigyoBunkatsuKijunTotalUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoBunkatsuKijunTotalUp") = value
                End Set
            End Property

            Public Function IsJigyoBunkatsuKijunTotalUpNull() As Boolean
                Return Me.IsNull("JigyoBunkatsuKijunTotalUp")
            End Function

            Public Sub SetJigyoBunkatsuKijunTotalUpNull()
                Me("JigyoBunkatsuKijunTotalUp") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoBunkatsuKijunTotalDown() As Decimal
                Get
                    Return NDec(Me("JigyoBunkatsuKijunTotalDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoBunkatsuKijunTotalDown") = value
                End Set
            End Property

            Public Function IsJigyoBunkatsuKijunTotalDownNull() As Boolean
                Return Me.IsNull("JigyoBunkatsuKijunTotalDown")
            End Function

            Public Sub SetJigyoBunkatsuKijunTotalDownNull()
                Me("JigyoBunkatsuKijunTotalDown") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoBunkatsuKijunTotal() As Decimal
                Get
                    Return NDec(Me("JigyoBunkatsuKijunTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoBunkatsuKijunTotal") = value
                End Set
            End Property

            Public Function IsJigyoBunkatsuKijunTotalNull() As Boolean
                Return Me.IsNull("JigyoBunkatsuKijunTotal")
            End Function

            Public Sub SetJigyoBunkatsuKijunTotalNull()
                Me("JigyoBunkatsuKijunTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The getter throws InvalidCastException when the column is null, so callers test
            ''' IsRowVersionNull before reading it.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            ''' <summary>
            ''' Clears the version bytes. After this, the RowVersion getter throws until a new array
            ''' is assigned.
            ''' </summary>
            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace

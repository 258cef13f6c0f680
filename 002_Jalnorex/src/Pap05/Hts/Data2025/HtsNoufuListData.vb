Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsNoufuList, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsNoufuListData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its one table, so M_HtsNoufuList can look it up by name at once.
        ''' The name given to the base becomes the DataSetName.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsNoufuListData")
            Me.Tables.Add(New M_HtsNoufuListDataTable())
        End Sub

        Public ReadOnly Property M_HtsNoufuList() As M_HtsNoufuListDataTable
            Get
                ' Looks the table up by the name its constructor passes to the base. A mismatch
                ' makes Tables return Nothing, which the cast passes straight to the caller.
                Return CType(Me.Tables("M_HtsNoufuList"), M_HtsNoufuListDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsNoufuListDataTable
            Inherits TypedDataTable(Of M_HtsNoufuListRow)

            Public Sub New()
                ' This table name is the key that M_HtsNoufuList uses, so the two strings must
                ' stay equal.
                MyBase.New("M_HtsNoufuList")
                ' JimushoID and NaibuID come first and form the key set up at the end of this
                ' constructor. The rest are Decimal columns, one Boolean flag and the update
                ' columns.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                ' Each column added here holds DBNull until set, since none has a default. Its
                ' ordinal follows this order, so any code reading by position depends on it.
                Me.Columns.Add("ShohizeiNofu12", GetType(Decimal))
                Me.Columns.Add("ShohizeiNofu4", GetType(Decimal))
                Me.Columns.Add("ShohizeiNofu2", GetType(Decimal))
                Me.Columns.Add("ShohizeiNofu2Optional", GetType(Decimal))
                ' This is the only Boolean column. Its row property reads through NBool and has no
                ' Object form or null helpers, so none of the row's own members can put DBNull
                ' back once a value is set.
                Me.Columns.Add("ShohizeiNofu2OptionalKbn", GetType(Boolean))
                Me.Columns.Add("RaikiyoteiNofuShokei", GetType(Decimal))
                Me.Columns.Add("RaikiyoteiNofuTotal", GetType(Decimal))
                Me.Columns.Add("KakuteishinkokuNofukigen", GetType(Decimal))
                Me.Columns.Add("RaikiYoteishinkokuNofukigen", GetType(Decimal))
                Me.Columns.Add("RaikiYoteishinkokuNofukigenShohizei", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuTotalUp", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuTotalDown", GetType(Decimal))
                Me.Columns.Add("YoteiChukanNofuShotoku", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuShotoku", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuShotoku", GetType(Decimal))
                Me.Columns.Add("YoteiChukanNofuNengaku", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuNengaku", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuNengaku", GetType(Decimal))
                Me.Columns.Add("YoteiChukanNofuShihon", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuShihon", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuShihon", GetType(Decimal))
                Me.Columns.Add("YoteiChukanNofuShunyu", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuShunyu", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuShunyu", GetType(Decimal))
                Me.Columns.Add("NenzeiShokei", GetType(Decimal))
                Me.Columns.Add("YoteiChukanNofuShokei", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuShokeiUp", GetType(Decimal))
                Me.Columns.Add("ShinkokuNofuShokeiDown", GetType(Decimal))
                Me.Columns.Add("MikomiNofuShokei", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuShokeiUp", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuShokeiDown", GetType(Decimal))
                Me.Columns.Add("MeisaiZeimoku", GetType(Decimal))
                Me.Columns.Add("NenzeiTotal", GetType(Decimal))
                Me.Columns.Add("YoteichukanNofuTotal", GetType(Decimal))
                Me.Columns.Add("MikomiNofuTotal", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuTotalUp", GetType(Decimal))
                Me.Columns.Add("SashihikiNofuTotalDown", GetType(Decimal))
                Me.Columns.Add("RangaiNofu", GetType(Decimal))
                ' RowVersion, LastUpdateUserID and LastUpdateTime are the only columns whose row
                ' properties come with both IsNull and SetNull helpers. RowVersion and
                ' LastUpdateTime need them because their getters cast without a guard.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' True makes this the primary key, so neither JimushoID nor NaibuID may be DBNull.
                ' Adding a second row with "A" and 5 when a row with "A" and 5 is already present
                ' throws ConstraintException, so the table holds at most one row per pair.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            Public Function NewM_HtsNoufuListRow() As M_HtsNoufuListRow
                ' NewRow gives a detached row with DBNull in every column. The cast holds only if
                ' the base table builds M_HtsNoufuListRow instances, and the row stays out of the
                ' table until AddM_HtsNoufuListRow.
                Return CType(Me.NewRow(), M_HtsNoufuListRow)
            End Function

            Public Sub AddM_HtsNoufuListRow(ByVal row As M_HtsNoufuListRow)
                ' Adding is where the key rules fire: an unset JimushoID or NaibuID, or a pair
                ' already present, makes this call throw, so set both before adding.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsNoufuListRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps construction inside the assembly, so outside code gets rows from the
            ''' table's NewRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' The String, Integer, Decimal and Boolean getters go through NStr, NInt, NDec
                    ' or NBool instead of a cast. The N-prefixed Object properties below return
                    ' the cell untouched, DBNull included.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' The Object form lets a caller store DBNull.Value in JimushoID or test for it. The
            ''' key's null rule refuses DBNull here, at add time, or at once if the row is already
            ''' in the table.
            ''' </summary>
            Public Property NJimushoID() As Object
                Get
                    Return Me("JimushoID")
                End Get
                Set(ByVal value As Object)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    ' The Integer setter cannot express DBNull, so NNaibuID is the path for
                    ' clearing NaibuID or reading it without conversion.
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
                    ' An assigned Object is converted to the column's type; a value that cannot be
                    ' converted makes the DataRow setter throw ArgumentException, and this holds
                    ' for every N-prefixed setter in this class.
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property ShohizeiNofu12() As Decimal
                Get
                    ' ShohizeiNofu12, 4, 2 and 2Optional each have a Decimal form and an Object
                    ' form over the same cell, so a write through one is seen at once by the
                    ' other.
                    Return NDec(Me("ShohizeiNofu12"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShohizeiNofu12") = value
                End Set
            End Property

            ''' <summary>
            ''' Use this form to put DBNull.Value in the column, or to compare the cell with
            ''' DBNull.Value before trusting the Decimal getter.
            ''' </summary>
            Public Property NShohizeiNofu12() As Object
                Get
                    Return Me("ShohizeiNofu12")
                End Get
                Set(ByVal value As Object)
                    Me("ShohizeiNofu12") = value
                End Set
            End Property

            Public Property ShohizeiNofu4() As Decimal
                Get
                    Return NDec(Me("ShohizeiNofu4"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShohizeiNofu4") = value
                End Set
            End Property

            Public Property NShohizeiNofu4() As Object
                Get
                    Return Me("ShohizeiNofu4")
                End Get
                Set(ByVal value As Object)
                    Me("ShohizeiNofu4") = value
                End Set
            End Property

            ''' <summary>
            ''' Writing ShohizeiNofu2 leaves ShohizeiNofu2Optional as it was; the two are
            ''' independent cells.
            ''' </summary>
            Public Property ShohizeiNofu2() As Decimal
                Get
                    Return NDec(Me("ShohizeiNofu2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShohizeiNofu2") = value
                End Set
            End Property

            Public Property NShohizeiNofu2() As Object
                Get
                    Return Me("ShohizeiNofu2")
                End Get
                Set(ByVal value As Object)
                    Me("ShohizeiNofu2") = value
                End Set
            End Property

            ''' <summary>
            ''' ShohizeiNofu2Optional and the flag ShohizeiNofu2OptionalKbn are stored separately,
            ''' and nothing in this row class sets one from the other.
            ''' </summary>
            Public Property ShohizeiNofu2Optional() As Decimal
                Get
                    Return NDec(Me("ShohizeiNofu2Optional"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShohizeiNofu2Optional") = value
                End Set
            End Property

            Public Property NShohizeiNofu2Optional() As Object
                Get
                    Return Me("ShohizeiNofu2Optional")
                End Get
                Set(ByVal value As Object)
                    Me("ShohizeiNofu2Optional") = value
                End Set
            End Property

            Public Property ShohizeiNofu2OptionalKbn() As Boolean
                Get
                    ' A new row's flag is DBNull until set, and what this getter returns for that
                    ' case comes from NBool.
                    Return NBool(Me("ShohizeiNofu2OptionalKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ShohizeiNofu2OptionalKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' RaikiyoteiNofuShokei and RaikiyoteiNofuTotal have only Decimal forms, so through
            ''' these members they can be set to numbers but not back to DBNull.
            ''' </summary>
            Public Property RaikiyoteiNofuShokei() As Decimal
                Get
                    Return NDec(Me("RaikiyoteiNofuShokei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RaikiyoteiNofuShokei") = value
                End Set
            End Property

            Public Property RaikiyoteiNofuTotal() As Decimal
                Get
                    Return NDec(Me("RaikiyoteiNofuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RaikiyoteiNofuTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' This column and the two RaikiYoteishinkokuNofukigen columns after it are the only
            ''' Decimal columns with a SetNull helper. None has an IsNull check, so testing for
            ''' DBNull goes through the N-prefixed form.
            ''' </summary>
            Public Property KakuteishinkokuNofukigen() As Decimal
                Get
                    Return NDec(Me("KakuteishinkokuNofukigen"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KakuteishinkokuNofukigen") = value
                End Set
            End Property

            Public Property NKakuteishinkokuNofukigen() As Object
                Get
                    Return Me("KakuteishinkokuNofukigen")
                End Get
                Set(ByVal value As Object)
                    Me("KakuteishinkokuNofukigen") = value
                End Set
            End Property

            ''' <summary>
            ''' Writes Convert.DBNull, the same value as DBNull.Value, clearing any number set
            ''' earlier.
            ''' </summary>
            Public Sub SetKakuteishinkokuNofukigenNull()
                Me("KakuteishinkokuNofukigen") = Global.System.Convert.DBNull
            End Sub

            Public Property RaikiYoteishinkokuNofukigen() As Decimal
                Get
                    Return NDec(Me("RaikiYoteishinkokuNofukigen"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RaikiYoteishinkokuNofukigen") = value
                End Set
            End Property

            ''' <summary>
            ''' Compare this with DBNull.Value to see whether the cell is empty, whether
            ''' SetRaikiYoteishinkokuNofukigenNull cleared it or it was never set.
            ''' </summary>
            Public Property NRaikiYoteishinkokuNofukigen() As Object
                Get
                    Return Me("RaikiYoteishinkokuNofukigen")
                End Get
                Set(ByVal value As Object)
                    Me("RaikiYoteishinkokuNofukigen") = value
                End Set
            End Property

            Public Sub SetRaikiYoteishinkokuNofukigenNull()
                Me("RaikiYoteishinkokuNofukigen") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' RaikiYoteishinkokuNofukigenShohizei is stored apart from
            ''' RaikiYoteishinkokuNofukigen, so setting or clearing one leaves the other as it was.
            ''' </summary>
            Public Property RaikiYoteishinkokuNofukigenShohizei() As Decimal
                Get
                    Return NDec(Me("RaikiYoteishinkokuNofukigenShohizei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RaikiYoteishinkokuNofukigenShohizei") = value
                End Set
            End Property

            Public Property NRaikiYoteishinkokuNofukigenShohizei() As Object
                Get
                    Return Me("RaikiYoteishinkokuNofukigenShohizei")
                End Get
                Set(ByVal value As Object)
                    Me("RaikiYoteishinkokuNofukigenShohizei") = value
                End Set
            End Property

            Public Sub SetRaikiYoteishinkokuNofukigenShohizeiNull()
                Me("RaikiYoteishinkokuNofukigenShohizei") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' From here to the end of the Decimal columns, only MeisaiZeimoku and RangaiNofu also
            ''' have Object forms; every other column is reachable only as Decimal.
            ''' </summary>
            Public Property ShinkokuNofuTotalUp() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuTotalUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuTotalUp") = value
                End Set
            End Property

            ''' <summary>
            ''' The Up and Down columns are separate cells, and nothing in this class derives one
            ''' from the other.
            ''' </summary>
            Public Property ShinkokuNofuTotalDown() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuTotalDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuTotalDown") = value
                End Set
            End Property

            ''' <summary>
            ''' YoteiChukanNofu, ShinkokuNofu and SashihikiNofu repeat for Shotoku, Nengaku, Shihon
            ''' and Shunyu. Each is a plain stored value that this row does not compute from the
            ''' others.
            ''' </summary>
            Public Property YoteiChukanNofuShotoku() As Decimal
                Get
                    Return NDec(Me("YoteiChukanNofuShotoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YoteiChukanNofuShotoku") = value
                End Set
            End Property

            Public Property ShinkokuNofuShotoku() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuShotoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuShotoku") = value
                End Set
            End Property

            Public Property SashihikiNofuShotoku() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuShotoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuShotoku") = value
                End Set
            End Property

            Public Property YoteiChukanNofuNengaku() As Decimal
                Get
                    Return NDec(Me("YoteiChukanNofuNengaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YoteiChukanNofuNengaku") = value
                End Set
            End Property

            Public Property ShinkokuNofuNengaku() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuNengaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuNengaku") = value
                End Set
            End Property

            Public Property SashihikiNofuNengaku() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuNengaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuNengaku") = value
                End Set
            End Property

            Public Property YoteiChukanNofuShihon() As Decimal
                Get
                    Return NDec(Me("YoteiChukanNofuShihon"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YoteiChukanNofuShihon") = value
                End Set
            End Property

            Public Property ShinkokuNofuShihon() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuShihon"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuShihon") = value
                End Set
            End Property

            Public Property SashihikiNofuShihon() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuShihon"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuShihon") = value
                End Set
            End Property

            ''' <summary>
            ''' Shunyu is the last of the four groups, with the same three typed-only columns.
            ''' </summary>
            Public Property YoteiChukanNofuShunyu() As Decimal
                Get
                    Return NDec(Me("YoteiChukanNofuShunyu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YoteiChukanNofuShunyu") = value
                End Set
            End Property

            Public Property ShinkokuNofuShunyu() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuShunyu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuShunyu") = value
                End Set
            End Property

            Public Property SashihikiNofuShunyu() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuShunyu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuShunyu") = value
                End Set
            End Property

            ''' <summary>
            ''' NenzeiShokei and the Shokei columns that follow are stored values, not sums computed
            ''' here. If their parts change, this row keeps the old totals until a caller writes new
            ''' ones.
            ''' </summary>
            Public Property NenzeiShokei() As Decimal
                Get
                    Return NDec(Me("NenzeiShokei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("NenzeiShokei") = value
                End Set
            End Property

            Public Property YoteiChukanNofuShokei() As Decimal
                Get
                    Return NDec(Me("YoteiChukanNofuShokei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YoteiChukanNofuShokei") = value
                End Set
            End Property

            Public Property ShinkokuNofuShokeiUp() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuShokeiUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuShokeiUp") = value
                End Set
            End Property

            Public Property ShinkokuNofuShokeiDown() As Decimal
                Get
                    Return NDec(Me("ShinkokuNofuShokeiDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShinkokuNofuShokeiDown") = value
                End Set
            End Property

            ''' <summary>
            ''' MikomiNofuShokei has no Up/Down pair, unlike the Shinkoku and Sashihiki Shokei
            ''' columns on each side of it.
            ''' </summary>
            Public Property MikomiNofuShokei() As Decimal
                Get
                    Return NDec(Me("MikomiNofuShokei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("MikomiNofuShokei") = value
                End Set
            End Property

            Public Property SashihikiNofuShokeiUp() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuShokeiUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuShokeiUp") = value
                End Set
            End Property

            Public Property SashihikiNofuShokeiDown() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuShokeiDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuShokeiDown") = value
                End Set
            End Property

            Public Property MeisaiZeimoku() As Decimal
                Get
                    Return NDec(Me("MeisaiZeimoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("MeisaiZeimoku") = value
                End Set
            End Property

            Public Property NMeisaiZeimoku() As Object
                Get
                    Return Me("MeisaiZeimoku")
                End Get
                Set(ByVal value As Object)
                    Me("MeisaiZeimoku") = value
                End Set
            End Property

            ''' <summary>
            ''' NenzeiTotal and the Total columns after it are plain stored values like the Shokei
            ''' columns, never recomputed by this row.
            ''' </summary>
            Public Property NenzeiTotal() As Decimal
                Get
                    Return NDec(Me("NenzeiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("NenzeiTotal") = value
                End Set
            End Property

            Public Property YoteichukanNofuTotal() As Decimal
                Get
                    Return NDec(Me("YoteichukanNofuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YoteichukanNofuTotal") = value
                End Set
            End Property

            Public Property MikomiNofuTotal() As Decimal
                Get
                    Return NDec(Me("MikomiNofuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("MikomiNofuTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' SashihikiNofuTotalUp and SashihikiNofuTotalDown end the typed-only run. Whoever
            ''' writes them decides what goes in Up and what goes in Down; this class does not.
            ''' </summary>
            Public Property SashihikiNofuTotalUp() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuTotalUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuTotalUp") = value
                End Set
            End Property

            Public Property SashihikiNofuTotalDown() As Decimal
                Get
                    Return NDec(Me("SashihikiNofuTotalDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiNofuTotalDown") = value
                End Set
            End Property

            Public Property RangaiNofu() As Decimal
                Get
                    Return NDec(Me("RangaiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RangaiNofu") = value
                End Set
            End Property

            ''' <summary>
            ''' RangaiNofu, the last Decimal column, has an Object form too, so it can be cleared to
            ''' DBNull or checked for it.
            ''' </summary>
            Public Property NRangaiNofu() As Object
                Get
                    Return Me("RangaiNofu")
                End Get
                Set(ByVal value As Object)
                    Me("RangaiNofu") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' This cast throws InvalidCastException on DBNull, so check IsRowVersionNull
                    ' first; a new row holds DBNull here until an array is stored.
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
            ''' Clears the version to DBNull; after this the RowVersion getter throws until a new
            ''' array is set.
            ''' </summary>
            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' Reads through NStr like the other String columns. IsLastUpdateUserIDNull is
                    ' the way to tell whether the cell holds DBNull.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' True only for DBNull; an empty string that has been set counts as not null here.
            ''' </summary>
            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' Like RowVersion, this cast has no DBNull guard, so reads of a row whose time
                    ' was never set need IsLastUpdateTimeNull first.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            ''' <summary>
            ''' Puts DBNull back, after which LastUpdateTime throws on read and IsLastUpdateTimeNull
            ''' returns True.
            ''' </summary>
            Public Sub SetLastUpdateTimeNull()
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace

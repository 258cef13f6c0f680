Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x01OtherMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x01OtherMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and adds its single table. The M_HtsB06x01OtherMeisai property finds
        ''' that table by the string "M_HtsB06x01OtherMeisai", which the table constructor sets. If
        ''' one name changes and the other does not, the property returns Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB06x01OtherMeisaiData")
            Me.Tables.Add(New M_HtsB06x01OtherMeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name on every call instead of keeping a field. The result is
        ''' whatever table currently has that name in Tables. The CType throws InvalidCastException
        ''' if a plain DataTable with the same name has taken its place.
        ''' </summary>
        Public ReadOnly Property M_HtsB06x01OtherMeisai() As M_HtsB06x01OtherMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB06x01OtherMeisai"), M_HtsB06x01OtherMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Builds the schema in code: twelve columns and a three-column primary key. Column
        ''' ordinals follow the order of the Add calls, so in ItemArray position 0 is JimushoID, 10
        ''' is MeisaiID and 11 is RowVersion. Code that reads or fills rows by position depends on
        ''' this order.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB06x01OtherMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB06x01OtherMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB06x01OtherMeisai")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("ShunyuKin", GetType(Decimal))
                Me.Columns.Add("KojoShotokuZei", GetType(Decimal))
                Me.Columns.Add("HojinName", GetType(String))
                Me.Columns.Add("ShiharaiDate", GetType(Date))
                Me.Columns.Add("Sanko", GetType(Decimal))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The final True makes JimushoID, NaibuID and MeisaiID the table's PrimaryKey,
                ' which also forbids DBNull in those columns. While constraints are enforced,
                ' adding a second row keyed ("A", 1, 5) raises ConstraintException. Rows.Find
                ' takes the three key values in this order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's schema. No DefaultValue is set, so every
            ''' cell starts as DBNull. The row joins the table only through
            ''' AddM_HtsB06x01OtherMeisaiRow. The cast needs TypedDataTable to create rows of
            ''' M_HtsB06x01OtherMeisaiRow and throws InvalidCastException if it does not.
            ''' </summary>
            Public Function NewM_HtsB06x01OtherMeisaiRow() As M_HtsB06x01OtherMeisaiRow
                Return CType(Me.NewRow(), M_HtsB06x01OtherMeisaiRow)
            End Function

            ''' <summary>
            ''' The key rules are checked here, not when the key properties are set. Adding fails if
            ''' a key cell is still DBNull or the key already exists, and a row that already belongs
            ''' to a table raises ArgumentException.
            ''' </summary>
            Public Sub AddM_HtsB06x01OtherMeisaiRow(ByVal row As M_HtsB06x01OtherMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Each column gets a typed property that converts on read. Most nullable columns also get
        ''' an N-prefixed Object property that passes DBNull through unchanged, and IsXNull/SetXNull
        ''' helpers.
        ''' </summary>
        Public Class M_HtsB06x01OtherMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, and takes a DataRowBuilder, so code outside this assembly gets rows only
            ''' through NewM_HtsB06x01OtherMeisaiRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' The read goes through NStr rather than CType, so that helper decides what a
                    ' DBNull cell becomes as a String.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    ' NaibuID is a primary key column, so it can hold DBNull only while the row is
                    ' detached.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Tests the stored cell itself, which separates DBNull from whatever LastUpdateUserID
            ''' returns for it.
            ''' </summary>
            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' CType from Object to Date throws InvalidCastException on DBNull. A fresh row
                    ' holds DBNull here, so call IsLastUpdateTimeNull first when the time may be
                    ' unset.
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

            Public Property ShunyuKin() As Decimal
                Get
                    ' NDec turns the cell into a Decimal, so an empty cell and a stored value can
                    ' look alike. Use NShunyuKin or IsShunyuKinNull to tell them apart.
                    Return NDec(Me("ShunyuKin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShunyuKin") = value
                End Set
            End Property

            ''' <summary>
            ''' Passes the raw cell both ways. Reads return DBNull for an empty cell, and writes can
            ''' store DBNull, which the Decimal setter cannot. The column converts any other value
            ''' to Decimal and rejects one it cannot convert.
            ''' </summary>
            Public Property NShunyuKin() As Object
                Get
                    Return Me("ShunyuKin")
                End Get
                Set(ByVal value As Object)
                    Me("ShunyuKin") = value
                End Set
            End Property

            Public Function IsShunyuKinNull() As Boolean
                Return Me.IsNull("ShunyuKin")
            End Function

            Public Sub SetShunyuKinNull()
                Me("ShunyuKin") = Global.System.Convert.DBNull
            End Sub

            Public Property KojoShotokuZei() As Decimal
                Get
                    Return NDec(Me("KojoShotokuZei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KojoShotokuZei") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw Object access to KojoShotokuZei, so callers can see or store DBNull without a
            ''' conversion.
            ''' </summary>
            Public Property NKojoShotokuZei() As Object
                Get
                    Return Me("KojoShotokuZei")
                End Get
                Set(ByVal value As Object)
                    Me("KojoShotokuZei") = value
                End Set
            End Property

            Public Function IsKojoShotokuZeiNull() As Boolean
                Return Me.IsNull("KojoShotokuZei")
            End Function

            Public Sub SetKojoShotokuZeiNull()
                Me("KojoShotokuZei") = Global.System.Convert.DBNull
            End Sub

            Public Property HojinName() As String
                Get
                    Return NStr(Me("HojinName"))
                End Get
                Set(ByVal value As String)
                    Me("HojinName") = value
                End Set
            End Property

            Public Property NHojinName() As Object
                Get
                    Return Me("HojinName")
                End Get
                Set(ByVal value As Object)
                    Me("HojinName") = value
                End Set
            End Property

            Public Function IsHojinNameNull() As Boolean
                Return Me.IsNull("HojinName")
            End Function

            Public Sub SetHojinNameNull()
                Me("HojinName") = Global.System.Convert.DBNull
            End Sub

            Public Property ShiharaiDate() As Date
                Get
                    ' Throws InvalidCastException when the cell is DBNull, as LastUpdateTime does.
                    ' Compare NShiharaiDate with DBNull.Value first if the date may be empty.
                    Return CType(Me("ShiharaiDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ShiharaiDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the cell as stored, so an empty date comes back as DBNull instead of
            ''' throwing as ShiharaiDate does.
            ''' </summary>
            Public Property NShiharaiDate() As Object
                Get
                    Return Me("ShiharaiDate")
                End Get
                Set(ByVal value As Object)
                    Me("ShiharaiDate") = value
                End Set
            End Property

            Public Sub SetShiharaiDateNull()
                Me("ShiharaiDate") = Global.System.Convert.DBNull
            End Sub

            Public Property Sanko() As Decimal
                Get
                    ' NDec converts the cell. Read NSanko when DBNull has to be seen.
                    Return NDec(Me("Sanko"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Sanko") = value
                End Set
            End Property

            Public Property NSanko() As Object
                Get
                    Return Me("Sanko")
                End Get
                Set(ByVal value As Object)
                    Me("Sanko") = value
                End Set
            End Property

            Public Sub SetSankoNull()
                Me("Sanko") = Global.System.Convert.DBNull
            End Sub

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            ''' <summary>
            ''' Writing DBNull here has the same effect as SetAddressNull.
            ''' </summary>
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

            Public Property MeisaiID() As Integer
                Get
                    ' MeisaiID is the third key column. On a row already in the table, outside
                    ' BeginEdit/EndEdit, a new value that clashes with another row's key throws
                    ' ConstraintException at once.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType to Byte() throws InvalidCastException on DBNull, and a fresh row holds
                    ' DBNull here until a value is stored.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

        End Class

    End Class

End Namespace

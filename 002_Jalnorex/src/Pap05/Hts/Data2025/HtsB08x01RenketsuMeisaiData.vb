Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB08x01RenketsuMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB08x01RenketsuMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with exactly one table. That table adds its own columns and key when it
        ''' is constructed, so a new instance can be filled straight away.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB08x01RenketsuMeisaiData")
            Me.Tables.Add(New M_HtsB08x01RenketsuMeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB08x01RenketsuMeisai() As M_HtsB08x01RenketsuMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB08x01RenketsuMeisai"), M_HtsB08x01RenketsuMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Holds the rows of M_HtsB08x01RenketsuMeisai. Ordinals follow the order of the Add calls
        ''' below: LastUpdateUserID is 0, JimushoID is 7, MeisaiID is 9 and RowVersion is 10.
        ''' Reordering the calls shifts every ordinal after the moved column.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB08x01RenketsuMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB08x01RenketsuMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB08x01RenketsuMeisai")
                ' No column gets a DefaultValue, so every cell of a fresh row, including the key
                ' cells, holds DBNull.Value until it is assigned.
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("RenketsuHaitoKeisanKikanFrom", GetType(Date))
                Me.Columns.Add("RenketsuHaitoKeisanKikanTo", GetType(Date))
                Me.Columns.Add("RenketsuHaitoGaku", GetType(Decimal))
                Me.Columns.Add("RenketsuName", GetType(String))
                Me.Columns.Add("RenketsuAddress", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' Passing True makes JimushoID, NaibuID and MeisaiID the table's primary key.
                ' Those three columns then refuse DBNull, and Rows.Find can look a row up by the
                ' three values. For example, ("A01", 5, 1) and ("A01", 5, 2) can sit side by side.
                ' A second ("A01", 5, 1) makes the add throw ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' NewRow returns a row that is not yet in the table, so no key or null check runs
            ''' here. The cast holds because rows are built through the row class's DataRowBuilder
            ''' constructor.
            ''' </summary>
            Public Function NewM_HtsB08x01RenketsuMeisaiRow() As M_HtsB08x01RenketsuMeisaiRow
                Return CType(Me.NewRow(), M_HtsB08x01RenketsuMeisaiRow)
            End Function

            ''' <summary>
            ''' The key rules are enforced at this point. A row with DBNull in any key column, or
            ''' with a key already in the table, makes Rows.Add throw, and the row stays outside the
            ''' table.
            ''' </summary>
            Public Sub AddM_HtsB08x01RenketsuMeisaiRow(ByVal row As M_HtsB08x01RenketsuMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Gives typed access to the cells by column name. Plain properties read through NStr,
        ''' NDec, NInt or a direct cast. N-prefixed properties return the stored object unchanged,
        ''' which is DBNull.Value for an empty cell. A misspelled name in any accessor throws
        ''' ArgumentException at run time.
        ''' </summary>
        Public Class M_HtsB08x01RenketsuMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is Friend, so code in other assemblies gets rows only through the
            ''' table's NewM_HtsB08x01RenketsuMeisaiRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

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

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' Casting DBNull.Value to Date throws InvalidCastException. Call
                    ' IsLastUpdateTimeNull first on any row where the time may not be set yet.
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

            Public Property RenketsuHaitoKeisanKikanFrom() As Date
                Get
                    ' This is the same direct cast, but the column has no Is...Null function.
                    ' Compare NRenketsuHaitoKeisanKikanFrom with DBNull.Value before reading. The
                    ' same applies to RenketsuHaitoKeisanKikanTo.
                    Return CType(Me("RenketsuHaitoKeisanKikanFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("RenketsuHaitoKeisanKikanFrom") = value
                End Set
            End Property

            ''' <summary>
            ''' The Object setter is the only way to assign DBNull.Value here apart from
            ''' SetRenketsuHaitoKeisanKikanFromNull. The typed Date setter cannot carry a null.
            ''' </summary>
            Public Property NRenketsuHaitoKeisanKikanFrom() As Object
                Get
                    Return Me("RenketsuHaitoKeisanKikanFrom")
                End Get
                Set(ByVal value As Object)
                    Me("RenketsuHaitoKeisanKikanFrom") = value
                End Set
            End Property

            Public Sub SetRenketsuHaitoKeisanKikanFromNull()
                Me("RenketsuHaitoKeisanKikanFrom") = Global.System.Convert.DBNull
            End Sub

            Public Property RenketsuHaitoKeisanKikanTo() As Date
                Get
                    Return CType(Me("RenketsuHaitoKeisanKikanTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("RenketsuHaitoKeisanKikanTo") = value
                End Set
            End Property

            Public Property NRenketsuHaitoKeisanKikanTo() As Object
                Get
                    Return Me("RenketsuHaitoKeisanKikanTo")
                End Get
                Set(ByVal value As Object)
                    Me("RenketsuHaitoKeisanKikanTo") = value
                End Set
            End Property

            Public Sub SetRenketsuHaitoKeisanKikanToNull()
                Me("RenketsuHaitoKeisanKikanTo") = Global.System.Convert.DBNull
            End Sub

            Public Property RenketsuHaitoGaku() As Decimal
                Get
                    ' Reads through NDec, whereas NRenketsuHaitoGaku returns the raw cell. Use the
                    ' N form where an empty amount must stay distinguishable from a stored number.
                    Return NDec(Me("RenketsuHaitoGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RenketsuHaitoGaku") = value
                End Set
            End Property

            Public Property NRenketsuHaitoGaku() As Object
                Get
                    Return Me("RenketsuHaitoGaku")
                End Get
                Set(ByVal value As Object)
                    Me("RenketsuHaitoGaku") = value
                End Set
            End Property

            Public Sub SetRenketsuHaitoGakuNull()
                Me("RenketsuHaitoGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property RenketsuName() As String
                Get
                    Return NStr(Me("RenketsuName"))
                End Get
                Set(ByVal value As String)
                    Me("RenketsuName") = value
                End Set
            End Property

            ''' <summary>
            ''' RenketsuName has no Set...Null method. Assigning DBNull.Value through this property
            ''' is how its cell is emptied.
            ''' </summary>
            Public Property NRenketsuName() As Object
                Get
                    Return Me("RenketsuName")
                End Get
                Set(ByVal value As Object)
                    Me("RenketsuName") = value
                End Set
            End Property

            Public Property RenketsuAddress() As String
                Get
                    Return NStr(Me("RenketsuAddress"))
                End Get
                Set(ByVal value As String)
                    Me("RenketsuAddress") = value
                End Set
            End Property

            Public Property NRenketsuAddress() As Object
                Get
                    Return Me("RenketsuAddress")
                End Get
                Set(ByVal value As Object)
                    Me("RenketsuAddress") = value
                End Set
            End Property

            Public Sub SetRenketsuAddressNull()
                Me("RenketsuAddress") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This is a key column and has no null helpers. Once the row is in the table, the cell
            ''' cannot hold DBNull. Changing it on an attached row to a key another row already uses
            ''' throws ConstraintException.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' Of the three key columns, this is the one that tells apart rows sharing the same
            ''' JimushoID and NaibuID, for example ("A01", 5, 1) and ("A01", 5, 2).
            ''' </summary>
            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A new row has DBNull here, and the cast then throws. Check IsRowVersionNull
                    ' first.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace

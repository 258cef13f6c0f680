Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB04KasanMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB04KasanMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its one table. The property below finds that table by the name
        ''' "M_HtsB04KasanMeisai", so the table's constructor and that property must use the same
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB04KasanMeisaiData")
            Me.Tables.Add(New M_HtsB04KasanMeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB04KasanMeisai() As M_HtsB04KasanMeisaiDataTable
            Get
                ' The cast works only while the table stored under that name is the typed table
                ' added in New. Any other table type there makes CType throw InvalidCastException,
                ' and a missing table yields Nothing.
                Return CType(Me.Tables("M_HtsB04KasanMeisai"), M_HtsB04KasanMeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB04KasanMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB04KasanMeisaiRow)

            ''' <summary>
            ''' Columns are added by name and type only. The row properties below find them by these
            ''' names, so renaming a column breaks the matching property at run time, not at compile
            ''' time.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB04KasanMeisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The amount columns are Decimal, so copied or summed values keep exact amounts
                ' with no floating-point rounding.
                Me.Columns.Add("KasanMeisaiRyuho", GetType(Decimal))
                Me.Columns.Add("KasanMeisaiShagaiKingaku", GetType(Decimal))
                Me.Columns.Add("KasanMeisaiSogaku", GetType(Decimal))
                Me.Columns.Add("KasanMeisaiShagaiKbn", GetType(String))
                Me.Columns.Add("KasanMeisaiKbn", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("KasanMeisaiID", GetType(Integer))
                Me.Columns.Add("KasanMeisaiTenkiKbn", GetType(Boolean))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The True argument makes JimushoID, NaibuID and KasanMeisaiID together the
                ' primary key, so none of them may be null. Adding a second row with the same
                ' office ID, NaibuID 5 and KasanMeisaiID 1 as an existing row throws
                ' ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("KasanMeisaiID")}, True))
            End Sub

            Public Function NewM_HtsB04KasanMeisaiRow() As M_HtsB04KasanMeisaiRow
                ' The cast holds only if the base table creates rows of M_HtsB04KasanMeisaiRow.
                ' The row type's Friend constructor leaves NewRow as the only outside way to build
                ' one.
                Return CType(Me.NewRow(), M_HtsB04KasanMeisaiRow)
            End Function

            Public Sub AddM_HtsB04KasanMeisaiRow(ByVal row As M_HtsB04KasanMeisaiRow)
                ' The row must come from this table's NewM_HtsB04KasanMeisaiRow. A row from
                ' another table, or one already added, makes Rows.Add throw, and the key
                ' constraint is checked at this point.
                Me.Rows.Add(row)
            End Sub

            Public Sub RemoveM_HtsB04KasanMeisaiRow(ByVal row As M_HtsB04KasanMeisaiRow)
                ' Rows.Remove detaches the row instead of marking it Deleted, so no deletion is
                ' left for a later scan of changed rows to find.
                Me.Rows.Remove(row)
            End Sub

        End Class

        Public Class M_HtsB04KasanMeisaiRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' The value is read through NStr, unlike LastUpdateTime below, so this getter
                    ' does not rely on a direct cast of the stored value.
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
                    ' A direct CType of DBNull throws InvalidCastException, so callers check
                    ' IsLastUpdateTimeNull first. A new row holds DBNull here until a time is set.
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

            Public Property KasanMeisaiRyuho() As Decimal
                Get
                    ' The Decimal getters go through NDec. The N-prefixed Object property beside
                    ' each one returns the stored value unchanged, so that property is where
                    ' DBNull can be told apart from a number.
                    Return NDec(Me("KasanMeisaiRyuho"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KasanMeisaiRyuho") = value
                End Set
            End Property

            Public Property NKasanMeisaiRyuho() As Object
                Get
                    Return Me("KasanMeisaiRyuho")
                End Get
                Set(ByVal value As Object)
                    ' Assigning Global.System.Convert.DBNull through this property clears the
                    ' column, just as SetKasanMeisaiRyuhoNull does.
                    Me("KasanMeisaiRyuho") = value
                End Set
            End Property

            Public Sub SetKasanMeisaiRyuhoNull()
                Me("KasanMeisaiRyuho") = Global.System.Convert.DBNull
            End Sub

            Public Property KasanMeisaiShagaiKingaku() As Decimal
                Get
                    Return NDec(Me("KasanMeisaiShagaiKingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KasanMeisaiShagaiKingaku") = value
                End Set
            End Property

            Public Property NKasanMeisaiShagaiKingaku() As Object
                Get
                    Return Me("KasanMeisaiShagaiKingaku")
                End Get
                Set(ByVal value As Object)
                    Me("KasanMeisaiShagaiKingaku") = value
                End Set
            End Property

            Public Sub SetKasanMeisaiShagaiKingakuNull()
                Me("KasanMeisaiShagaiKingaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KasanMeisaiSogaku() As Decimal
                Get
                    Return NDec(Me("KasanMeisaiSogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KasanMeisaiSogaku") = value
                End Set
            End Property

            ''' <summary>
            ''' KasanMeisaiSogaku has no SetNull method, so clearing it means assigning DBNull
            ''' through this property. The same holds for the two Kbn string columns and
            ''' KasanMeisaiTenkiKbn.
            ''' </summary>
            Public Property NKasanMeisaiSogaku() As Object
                Get
                    Return Me("KasanMeisaiSogaku")
                End Get
                Set(ByVal value As Object)
                    Me("KasanMeisaiSogaku") = value
                End Set
            End Property

            Public Property KasanMeisaiShagaiKbn() As String
                Get
                    Return NStr(Me("KasanMeisaiShagaiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("KasanMeisaiShagaiKbn") = value
                End Set
            End Property

            Public Property NKasanMeisaiShagaiKbn() As Object
                Get
                    Return Me("KasanMeisaiShagaiKbn")
                End Get
                Set(ByVal value As Object)
                    Me("KasanMeisaiShagaiKbn") = value
                End Set
            End Property

            Public Property KasanMeisaiKbn() As String
                Get
                    Return NStr(Me("KasanMeisaiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("KasanMeisaiKbn") = value
                End Set
            End Property

            Public Property NKasanMeisaiKbn() As Object
                Get
                    Return Me("KasanMeisaiKbn")
                End Get
                Set(ByVal value As Object)
                    Me("KasanMeisaiKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Among the Kbn columns, only KasanMeisaiKbn has an IsNull check. For
            ''' KasanMeisaiShagaiKbn, compare NKasanMeisaiShagaiKbn with DBNull instead.
            ''' </summary>
            Public Function IsKasanMeisaiKbnNull() As Boolean
                Return Me.IsNull("KasanMeisaiKbn")
            End Function

            ''' <summary>
            ''' The three key columns have no Null accessors. Because the primary key rejects null
            ''' in each, they must be set before the row is added, or Rows.Add throws.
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

            Public Property KasanMeisaiID() As Integer
                Get
                    Return NInt(Me("KasanMeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("KasanMeisaiID") = value
                End Set
            End Property

            Public Property KasanMeisaiTenkiKbn() As Boolean
                Get
                    ' NBool reads the flag. Use NKasanMeisaiTenkiKbn when an unset flag must be
                    ' told apart from False.
                    Return NBool(Me("KasanMeisaiTenkiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KasanMeisaiTenkiKbn") = value
                End Set
            End Property

            Public Property NKasanMeisaiTenkiKbn() As Object
                Get
                    Return Me("KasanMeisaiTenkiKbn")
                End Get
                Set(ByVal value As Object)
                    Me("KasanMeisaiTenkiKbn") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' The same rule as LastUpdateTime applies: DBNull makes the cast throw, so
                    ' check IsRowVersionNull first. A row built by NewM_HtsB04KasanMeisaiRow holds
                    ' DBNull here until a value is assigned.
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

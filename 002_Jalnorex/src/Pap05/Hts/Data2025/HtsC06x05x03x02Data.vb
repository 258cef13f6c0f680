Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x05x03x02, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x05x03x02Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Both names matter: the DataSet is named here, and the table constructor passes
        ''' "M_HtsC06x05x03x02". The M_HtsC06x05x03x02 property finds the table only because of that
        ''' exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x05x03x02Data")
            Me.Tables.Add(New M_HtsC06x05x03x02DataTable())
        End Sub

        Public ReadOnly Property M_HtsC06x05x03x02() As M_HtsC06x05x03x02DataTable
            Get
                ' This is a lookup by name, so a removed or renamed table gives Nothing here
                ' rather than an exception.
                Return CType(Me.Tables("M_HtsC06x05x03x02"), M_HtsC06x05x03x02DataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC06x05x03x02DataTable
            Inherits TypedDataTable(Of M_HtsC06x05x03x02Row)

            ''' <summary>
            ''' No column has a DefaultValue, so a new row holds DBNull everywhere until it is set.
            ''' The three key columns must be filled before the row is added.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC06x05x03x02")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("JigyoYoshikiKbn", GetType(String))
                Me.Columns.Add("HakenmotoShiharaiTotal", GetType(Decimal))
                Me.Columns.Add("HakensakiRodoHoshuKyuyoTotal", GetType(Decimal))
                Me.Columns.Add("HakensakiShiharaiTotal", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The True flag makes JimushoID, NaibuID and JigyoYoshikiKbn the primary key and
                ' makes those columns refuse DBNull. The table therefore holds at most one row per
                ' combination. For example, (J1, 1, K1) and (J1, 2, K1) can coexist, but adding a
                ' second (J1, 1, K1) throws ConstraintException while constraints are enforced.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("JigyoYoshikiKbn")}, True))
            End Sub

            Public Function NewM_HtsC06x05x03x02Row() As M_HtsC06x05x03x02Row
                ' The cast relies on TypedDataTable creating rows of M_HtsC06x05x03x02Row. The row
                ' comes back detached and is not in the table until AddM_HtsC06x05x03x02Row is
                ' called.
                Return CType(Me.NewRow(), M_HtsC06x05x03x02Row)
            End Function

            ''' <summary>
            ''' The row is rejected with NoNullAllowedException if any key column is still DBNull,
            ''' or with ConstraintException if its key duplicates an existing row.
            ''' </summary>
            Public Sub AddM_HtsC06x05x03x02Row(ByVal row As M_HtsC06x05x03x02Row)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsC06x05x03x02Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is Friend, so outside code cannot build rows directly and goes
            ''' through NewM_HtsC06x05x03x02Row instead.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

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
                    ' NaibuID is a key column. Changing it on a row already in the table so that
                    ' it collides with another row's key throws ConstraintException.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property JigyoYoshikiKbn() As String
                Get
                    Return NStr(Me("JigyoYoshikiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoYoshikiKbn") = value
                End Set
            End Property

            Public Property HakenmotoShiharaiTotal() As Decimal
                Get
                    ' The raw value goes through NDec. Read NHakenmotoShiharaiTotal and compare it
                    ' with DBNull.Value to tell a null total from a stored one.
                    Return NDec(Me("HakenmotoShiharaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HakenmotoShiharaiTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter returns the stored object, possibly DBNull.Value. The setter converts its
            ''' argument to Decimal and throws ArgumentException for a value such as the text "abc".
            ''' Assigning DBNull.Value is how this total is cleared.
            ''' </summary>
            Public Property NHakenmotoShiharaiTotal() As Object
                Get
                    Return Me("HakenmotoShiharaiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("HakenmotoShiharaiTotal") = value
                End Set
            End Property

            Public Property HakensakiRodoHoshuKyuyoTotal() As Decimal
                Get
                    Return NDec(Me("HakensakiRodoHoshuKyuyoTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HakensakiRodoHoshuKyuyoTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' This raw accessor is the only null test and the only way to clear
            ''' HakensakiRodoHoshuKyuyoTotal, since its typed setter accepts only a Decimal.
            ''' </summary>
            Public Property NHakensakiRodoHoshuKyuyoTotal() As Object
                Get
                    Return Me("HakensakiRodoHoshuKyuyoTotal")
                End Get
                Set(ByVal value As Object)
                    Me("HakensakiRodoHoshuKyuyoTotal") = value
                End Set
            End Property

            Public Property HakensakiShiharaiTotal() As Decimal
                Get
                    Return NDec(Me("HakensakiShiharaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HakensakiShiharaiTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' This works in the same way as the other raw total accessors: compare with
            ''' DBNull.Value to detect null, and assign DBNull.Value to clear.
            ''' </summary>
            Public Property NHakensakiShiharaiTotal() As Object
                Get
                    Return Me("HakensakiShiharaiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("HakensakiShiharaiTotal") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType on DBNull throws InvalidCastException, so call IsRowVersionNull first
                    ' whenever RowVersion may be unset.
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
                    ' LastUpdateTime is read with CType rather than a helper, so a DBNull value
                    ' throws InvalidCastException. Check IsLastUpdateTimeNull first.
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

        End Class

    End Class

End Namespace

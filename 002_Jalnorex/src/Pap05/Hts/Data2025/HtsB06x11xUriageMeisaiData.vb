Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x11xUriageMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x11xUriageMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor creates the set and its only table together. The
        ''' M_HtsB06x11xUriageMeisai property depends on that table being present under its name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB06x11xUriageMeisaiData")
            Me.Tables.Add(New M_HtsB06x11xUriageMeisaiDataTable())
        End Sub

        ''' <summary>
        ''' The table is found by name and cast on each call. If no table has that name, the result
        ''' is Nothing, so later member access on it fails with NullReferenceException.
        ''' </summary>
        Public ReadOnly Property M_HtsB06x11xUriageMeisai() As M_HtsB06x11xUriageMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB06x11xUriageMeisai"), M_HtsB06x11xUriageMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Each row carries UriageKin, RenketsuGetsusu and KaiteiUriage for a from/to date range.
        ''' Rows are keyed by JimushoID, NaibuID and MeisaiID together.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB06x11xUriageMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB06x11xUriageMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB06x11xUriageMeisai")
                Me.Columns.Add("UriageJigyoNendoFrom", GetType(Date))
                Me.Columns.Add("UriageJigyoNendoTo", GetType(Date))
                Me.Columns.Add("UriageKin", GetType(Decimal))
                Me.Columns.Add("RenketsuGetsusu", GetType(Decimal))
                Me.Columns.Add("KaiteiUriage", GetType(Decimal))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Passing True registers the three columns as the primary key, which also forbids
                ' DBNull in them. Adding ("B", 2, 5) twice raises ConstraintException on the
                ' second add. Changing only MeisaiID to 6 is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The new row is detached and filled with column defaults. It must go through
            ''' AddM_HtsB06x11xUriageMeisaiRow before Find or the key constraint sees it.
            ''' </summary>
            Public Function NewM_HtsB06x11xUriageMeisaiRow() As M_HtsB06x11xUriageMeisaiRow
                Return CType(Me.NewRow(), M_HtsB06x11xUriageMeisaiRow)
            End Function

            ''' <summary>
            ''' Rows.Add validates the key at this point. If the row has an unset or repeated key,
            ''' the exception leaves the table unchanged.
            ''' </summary>
            Public Sub AddM_HtsB06x11xUriageMeisaiRow(ByVal row As M_HtsB06x11xUriageMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB06x11xUriageMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is only reachable inside the assembly. Rows are built by the table
            ''' from the DataRowBuilder it passes in.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The getter uses a direct Date cast, so an unset column throws InvalidCastException.
            ''' Test IsUriageJigyoNendoFromNull first when the start date may be empty.
            ''' </summary>
            Public Property UriageJigyoNendoFrom() As Date
                Get
                    Return CType(Me("UriageJigyoNendoFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("UriageJigyoNendoFrom") = value
                End Set
            End Property

            ''' <summary>
            ''' This raw accessor shares its column with UriageJigyoNendoFrom. It is the way to read
            ''' or write DBNull.Value without an exception.
            ''' </summary>
            Public Property NUriageJigyoNendoFrom() As Object
                Get
                    Return Me("UriageJigyoNendoFrom")
                End Get
                Set(ByVal value As Object)
                    Me("UriageJigyoNendoFrom") = value
                End Set
            End Property

            Public Function IsUriageJigyoNendoFromNull() As Boolean
                Return Me.IsNull("UriageJigyoNendoFrom")
            End Function

            ''' <summary>
            ''' Once DBNull is stored here, the typed getter fails until a Date is assigned again.
            ''' </summary>
            Public Sub SetUriageJigyoNendoFromNull()
                Me("UriageJigyoNendoFrom") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The end date is independent of the start date. The same direct cast applies, so an
            ''' empty end date throws on read.
            ''' </summary>
            Public Property UriageJigyoNendoTo() As Date
                Get
                    Return CType(Me("UriageJigyoNendoTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("UriageJigyoNendoTo") = value
                End Set
            End Property

            Public Property NUriageJigyoNendoTo() As Object
                Get
                    Return Me("UriageJigyoNendoTo")
                End Get
                Set(ByVal value As Object)
                    Me("UriageJigyoNendoTo") = value
                End Set
            End Property

            Public Function IsUriageJigyoNendoToNull() As Boolean
                Return Me.IsNull("UriageJigyoNendoTo")
            End Function

            Public Sub SetUriageJigyoNendoToNull()
                Me("UriageJigyoNendoTo") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The amount is returned through NDec, so what an empty column becomes is decided by
            ''' that helper. NUriageKin still reports the DBNull.
            ''' </summary>
            Public Property UriageKin() As Decimal
                Get
                    Return NDec(Me("UriageKin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("UriageKin") = value
                End Set
            End Property

            Public Property NUriageKin() As Object
                Get
                    Return Me("UriageKin")
                End Get
                Set(ByVal value As Object)
                    Me("UriageKin") = value
                End Set
            End Property

            Public Sub SetUriageKinNull()
                Me("UriageKin") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' RenketsuGetsusu has a raw N property but no Set...Null method. DBNull can be stored
            ''' only by assigning DBNull.Value to NRenketsuGetsusu.
            ''' </summary>
            Public Property RenketsuGetsusu() As Decimal
                Get
                    Return NDec(Me("RenketsuGetsusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("RenketsuGetsusu") = value
                End Set
            End Property

            Public Property NRenketsuGetsusu() As Object
                Get
                    Return Me("RenketsuGetsusu")
                End Get
                Set(ByVal value As Object)
                    Me("RenketsuGetsusu") = value
                End Set
            End Property

            ''' <summary>
            ''' KaiteiUriage is stored, not computed. Writing UriageKin or RenketsuGetsusu leaves it
            ''' as it was, so the caller keeps the three in step.
            ''' </summary>
            Public Property KaiteiUriage() As Decimal
                Get
                    Return NDec(Me("KaiteiUriage"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KaiteiUriage") = value
                End Set
            End Property

            Public Property NKaiteiUriage() As Object
                Get
                    Return Me("KaiteiUriage")
                End Get
                Set(ByVal value As Object)
                    Me("KaiteiUriage") = value
                End Set
            End Property

            Public Sub SetKaiteiUriageNull()
                Me("KaiteiUriage") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' MeisaiID is a key column, so it must be set before the row is added. It has no raw N
            ''' partner.
            ''' </summary>
            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' For a row not yet added, this can return DBNull.Value where JimushoID would return
            ''' NStr's conversion of it.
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
            ''' The direct Byte() cast throws InvalidCastException if RowVersion was never filled,
            ''' as on a newly created row.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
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
            ''' No null check or null method exists for LastUpdateTime. It must hold a Date before
            ''' it is read.
            ''' </summary>
            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace

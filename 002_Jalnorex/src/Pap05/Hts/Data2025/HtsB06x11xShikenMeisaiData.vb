Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x11xShikenMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x11xShikenMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor adds the set's only table. That way the M_HtsB06x11xShikenMeisai
        ''' property finds it by name with no further setup.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB06x11xShikenMeisaiData")
            Me.Tables.Add(New M_HtsB06x11xShikenMeisaiDataTable())
        End Sub

        ''' <summary>
        ''' The table is looked up by its name string and then cast. If the table is ever added
        ''' under a different name, the lookup finds nothing and this property returns Nothing.
        ''' </summary>
        Public ReadOnly Property M_HtsB06x11xShikenMeisai() As M_HtsB06x11xShikenMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB06x11xShikenMeisai"), M_HtsB06x11xShikenMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Rows hold the ChoseiKin, ChoseiRenketsuGetsusu and ChoseiKaiteiShikenGaku amounts for a
        ''' from/to date range. Each row is identified by JimushoID, NaibuID and MeisaiID taken
        ''' together.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB06x11xShikenMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB06x11xShikenMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB06x11xShikenMeisai")
                Me.Columns.Add("ChoseiJigyoNendoFrom", GetType(Date))
                Me.Columns.Add("ChoseiJigyoNendoTo", GetType(Date))
                Me.Columns.Add("ChoseiKin", GetType(Decimal))
                Me.Columns.Add("ChoseiRenketsuGetsusu", GetType(Decimal))
                Me.Columns.Add("ChoseiKaiteiShikenGaku", GetType(Decimal))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The final True makes these three columns the primary key. They reject DBNull,
                ' and Rows.Find expects key values in this order. A second row with the same three
                ' values fails when it is added: ("A", 1, 1) and ("A", 1, 2) can coexist, but a
                ' second ("A", 1, 1) raises ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' NewRow returns a detached row whose columns hold their defaults, which here is
            ''' DBNull. The row is not in the table, and no key check runs, until it is passed to
            ''' AddM_HtsB06x11xShikenMeisaiRow.
            ''' </summary>
            Public Function NewM_HtsB06x11xShikenMeisaiRow() As M_HtsB06x11xShikenMeisaiRow
                Return CType(Me.NewRow(), M_HtsB06x11xShikenMeisaiRow)
            End Function

            ''' <summary>
            ''' Rows.Add enforces the primary key. A row with a missing or duplicate key throws here
            ''' and is not added.
            ''' </summary>
            Public Sub AddM_HtsB06x11xShikenMeisaiRow(ByVal row As M_HtsB06x11xShikenMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB06x11xShikenMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend, so rows are created by their table, which supplies the
            ''' DataRowBuilder. Callers never construct rows directly.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The getter casts the stored value directly. If the column holds DBNull, it throws
            ''' InvalidCastException, so callers check IsChoseiJigyoNendoFromNull or read
            ''' NChoseiJigyoNendoFrom first.
            ''' </summary>
            Public Property ChoseiJigyoNendoFrom() As Date
                Get
                    Return CType(Me("ChoseiJigyoNendoFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ChoseiJigyoNendoFrom") = value
                End Set
            End Property

            ''' <summary>
            ''' This property reads and writes the raw column value, including DBNull.Value. It
            ''' shares its column with ChoseiJigyoNendoFrom, so a write through either one is seen
            ''' by both.
            ''' </summary>
            Public Property NChoseiJigyoNendoFrom() As Object
                Get
                    Return Me("ChoseiJigyoNendoFrom")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseiJigyoNendoFrom") = value
                End Set
            End Property

            Public Function IsChoseiJigyoNendoFromNull() As Boolean
                Return Me.IsNull("ChoseiJigyoNendoFrom")
            End Function

            ''' <summary>
            ''' After DBNull is stored, the typed getter above throws and IsChoseiJigyoNendoFromNull
            ''' returns True. This state persists until a Date is written again.
            ''' </summary>
            Public Sub SetChoseiJigyoNendoFromNull()
                Me("ChoseiJigyoNendoFrom") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The end date uses the same direct cast as the start date, so an unset column throws
            ''' on read. Nothing here checks that the end date falls after the start date.
            ''' </summary>
            Public Property ChoseiJigyoNendoTo() As Date
                Get
                    Return CType(Me("ChoseiJigyoNendoTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ChoseiJigyoNendoTo") = value
                End Set
            End Property

            Public Property NChoseiJigyoNendoTo() As Object
                Get
                    Return Me("ChoseiJigyoNendoTo")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseiJigyoNendoTo") = value
                End Set
            End Property

            Public Function IsChoseiJigyoNendoToNull() As Boolean
                Return Me.IsNull("ChoseiJigyoNendoTo")
            End Function

            Public Sub SetChoseiJigyoNendoToNull()
                Me("ChoseiJigyoNendoTo") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Unlike the dates, this value passes through NDec instead of a cast. That helper
            ''' decides what a DBNull column yields, while NChoseiKin still exposes the DBNull
            ''' itself.
            ''' </summary>
            Public Property ChoseiKin() As Decimal
                Get
                    Return NDec(Me("ChoseiKin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ChoseiKin") = value
                End Set
            End Property

            Public Property NChoseiKin() As Object
                Get
                    Return Me("ChoseiKin")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseiKin") = value
                End Set
            End Property

            Public Sub SetChoseiKinNull()
                Me("ChoseiKin") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This column has a raw N property but no Set...Null method. To clear it, assign
            ''' DBNull.Value through NChoseiRenketsuGetsusu.
            ''' </summary>
            Public Property ChoseiRenketsuGetsusu() As Decimal
                Get
                    Return NDec(Me("ChoseiRenketsuGetsusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ChoseiRenketsuGetsusu") = value
                End Set
            End Property

            Public Property NChoseiRenketsuGetsusu() As Object
                Get
                    Return Me("ChoseiRenketsuGetsusu")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseiRenketsuGetsusu") = value
                End Set
            End Property

            ''' <summary>
            ''' The three decimals are stored independently. No member of this row derives
            ''' ChoseiKaiteiShikenGaku from ChoseiKin or ChoseiRenketsuGetsusu, so whoever writes
            ''' them keeps them consistent.
            ''' </summary>
            Public Property ChoseiKaiteiShikenGaku() As Decimal
                Get
                    Return NDec(Me("ChoseiKaiteiShikenGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ChoseiKaiteiShikenGaku") = value
                End Set
            End Property

            Public Property NChoseiKaiteiShikenGaku() As Object
                Get
                    Return Me("ChoseiKaiteiShikenGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseiKaiteiShikenGaku") = value
                End Set
            End Property

            Public Sub SetChoseiKaiteiShikenGakuNull()
                Me("ChoseiKaiteiShikenGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' MeisaiID is part of the primary key and cannot stay DBNull once the row is added.
            ''' Unlike JimushoID and NaibuID, it has no raw N partner.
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
            ''' Through this raw view, a detached row's unset key shows up as DBNull.Value rather
            ''' than whatever NStr turns it into.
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
            ''' The value is cast directly to Byte(). A row whose RowVersion was never filled, such
            ''' as a freshly created one, throws InvalidCastException on read.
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
            ''' This is also a direct Date cast with no null method. The value must be assigned
            ''' before it is read.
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

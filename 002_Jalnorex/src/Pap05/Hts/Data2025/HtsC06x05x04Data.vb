Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x05x04, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x05x04Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Both names matter: the DataSet is named here, and the table constructor passes
        ''' "M_HtsC06x05x04". The M_HtsC06x05x04 property finds the table only because of that exact
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x05x04Data")
            Me.Tables.Add(New M_HtsC06x05x04DataTable())
        End Sub

        Public ReadOnly Property M_HtsC06x05x04() As M_HtsC06x05x04DataTable
            Get
                ' This looks the table up by name. A removed or renamed table yields Nothing
                ' rather than an exception.
                Return CType(Me.Tables("M_HtsC06x05x04"), M_HtsC06x05x04DataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC06x05x04DataTable
            Inherits TypedDataTable(Of M_HtsC06x05x04Row)

            ''' <summary>
            ''' Every column starts as DBNull in a new row because none has a DefaultValue. The
            ''' three key columns must be given values before the row is added.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC06x05x04")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("JigyoYoshikiKbn", GetType(String))
                Me.Columns.Add("ShiharaiRishiTotal", GetType(Decimal))
                Me.Columns.Add("UketoriRishiTotal", GetType(Decimal))
                Me.Columns.Add("SashihikiRishiTotal", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Making JimushoID, NaibuID and JigyoYoshikiKbn the primary key allows one row per
                ' combination and stops those columns from holding DBNull. For example, (J1, 1,
                ' K1) and (J1, 1, K2) coexist, while adding another (J1, 1, K1) throws
                ' ConstraintException while constraints are enforced.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("JigyoYoshikiKbn")}, True))
            End Sub

            Public Function NewM_HtsC06x05x04Row() As M_HtsC06x05x04Row
                ' The cast depends on TypedDataTable producing M_HtsC06x05x04Row instances. The
                ' new row is detached until AddM_HtsC06x05x04Row is called.
                Return CType(Me.NewRow(), M_HtsC06x05x04Row)
            End Function

            Public Sub AddM_HtsC06x05x04Row(ByVal row As M_HtsC06x05x04Row)
                ' This throws NoNullAllowedException when a key column is still DBNull and
                ' ConstraintException on a duplicate key; the row is left out in both cases.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsC06x05x04Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is Friend, so rows are created through NewM_HtsC06x05x04Row rather
            ''' than by outside code.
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

            ''' <summary>
            ''' This gives raw access to a key column. Assigning DBNull.Value to a row already in
            ''' the table throws NoNullAllowedException, and a value that duplicates another row's
            ''' key throws ConstraintException.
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

            ''' <summary>
            ''' NaibuID is stored as Integer, so an object that cannot convert, such as the text
            ''' "x", throws ArgumentException. Assigning DBNull.Value to a row already in the table
            ''' throws NoNullAllowedException because NaibuID is part of the key.
            ''' </summary>
            Public Property NNaibuID() As Object
                Get
                    Return Me("NaibuID")
                End Get
                Set(ByVal value As Object)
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

            Public Property ShiharaiRishiTotal() As Decimal
                Get
                    ' The value passes through NDec. IsShiharaiRishiTotalNull gives a direct null
                    ' test for this column.
                    Return NDec(Me("ShiharaiRishiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShiharaiRishiTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter returns the stored object, possibly DBNull.Value. The setter converts to
            ''' Decimal and throws ArgumentException when it cannot.
            ''' </summary>
            Public Property NShiharaiRishiTotal() As Object
                Get
                    Return Me("ShiharaiRishiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ShiharaiRishiTotal") = value
                End Set
            End Property

            Public Function IsShiharaiRishiTotalNull() As Boolean
                Return Me.IsNull("ShiharaiRishiTotal")
            End Function

            Public Sub SetShiharaiRishiTotalNull()
                Me("ShiharaiRishiTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property UketoriRishiTotal() As Decimal
                Get
                    Return NDec(Me("UketoriRishiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("UketoriRishiTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' UketoriRishiTotal has no Is...Null method. Compare this raw value with DBNull.Value
            ''' to detect null, and assign DBNull.Value to clear it.
            ''' </summary>
            Public Property NUketoriRishiTotal() As Object
                Get
                    Return Me("UketoriRishiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("UketoriRishiTotal") = value
                End Set
            End Property

            Public Property SashihikiRishiTotal() As Decimal
                Get
                    Return NDec(Me("SashihikiRishiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiRishiTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' This works like NUketoriRishiTotal: it is the null test and the clearing path for
            ''' SashihikiRishiTotal.
            ''' </summary>
            Public Property NSashihikiRishiTotal() As Object
                Get
                    Return Me("SashihikiRishiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiRishiTotal") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType on DBNull throws InvalidCastException, so call IsRowVersionNull first
                    ' when RowVersion may be unset.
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
                    ' This uses a plain CType, so a DBNull LastUpdateTime throws
                    ' InvalidCastException. Check IsLastUpdateTimeNull before reading.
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

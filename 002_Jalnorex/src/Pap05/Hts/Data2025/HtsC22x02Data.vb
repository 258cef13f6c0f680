Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC22x02, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC22x02Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Sets the DataSet's name and adds its single table, which the M_HtsC22x02 property finds
        ''' by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC22x02Data")
            Me.Tables.Add(New M_HtsC22x02DataTable())
        End Sub

        ''' <summary>
        ''' The literal "M_HtsC22x02" must match the table constructor's name. On a mismatch Nothing
        ''' is returned and the caller fails later with a NullReferenceException.
        ''' </summary>
        Public ReadOnly Property M_HtsC22x02() As M_HtsC22x02DataTable
            Get
                Return CType(Me.Tables("M_HtsC22x02"), M_HtsC22x02DataTable)
            End Get
        End Property

        ''' <summary>
        ''' A row is made with NewM_HtsC22x02Row, filled, and attached with AddM_HtsC22x02Row.
        ''' Because the key has no MeisaiID, the table holds at most one row per JimushoID and
        ''' NaibuID pair.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsC22x02DataTable
            Inherits TypedDataTable(Of M_HtsC22x02Row)

            Public Sub New()
                MyBase.New("M_HtsC22x02")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("BunkatsuKijunJugyoshaTotal", GetType(Decimal))
                Me.Columns.Add("BunkatsuStandardTotal", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The True argument makes JimushoID and NaibuID the primary key and forbids DBNull
                ' in both. For example, (J1, 5) and (J1, 6) can coexist, but a second (J1, 5)
                ' throws ConstraintException on Add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            Public Function NewM_HtsC22x02Row() As M_HtsC22x02Row
                ' The row is returned detached, with every column DBNull. CType throws
                ' InvalidCastException if NewRow yields another row class.
                Return CType(Me.NewRow(), M_HtsC22x02Row)
            End Function

            Public Sub AddM_HtsC22x02Row(ByVal row As M_HtsC22x02Row)
                ' Set both key columns first, since Rows.Add checks them. A row that already
                ' belongs to a table makes this throw ArgumentException.
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Only RowVersion, LastUpdateUserID and LastUpdateTime have both IsXNull and SetXNull
        ''' helpers. The two totals are read through NDec, and only BunkatsuStandardTotal can be
        ''' cleared through a typed member.
        ''' </summary>
        Public Class M_HtsC22x02Row
            Inherits Global.System.Data.DataRow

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
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property BunkatsuKijunJugyoshaTotal() As Decimal
                Get
                    ' This column has no N property or null helpers. Test or clear it through the
                    ' row indexer with DBNull.Value, since this getter returns NDec's result for
                    ' an unset value.
                    Return NDec(Me("BunkatsuKijunJugyoshaTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("BunkatsuKijunJugyoshaTotal") = value
                End Set
            End Property

            Public Property BunkatsuStandardTotal() As Decimal
                Get
                    Return NDec(Me("BunkatsuStandardTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("BunkatsuStandardTotal") = value
                End Set
            End Property

            Public Sub SetBunkatsuStandardTotalNull()
                ' Stores DBNull instead of a number, whereas assigning 0 through
                ' BunkatsuStandardTotal stores zero. There is no IsNull test here, so check
                ' IsNull("BunkatsuStandardTotal") to tell the two apart.
                Me("BunkatsuStandardTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' CType of DBNull to Byte() throws InvalidCastException, so check
                    ' IsRowVersionNull first on a row whose version was never filled.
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
                    ' Throws InvalidCastException while the column is DBNull, as on a new row, so
                    ' guard the read with IsLastUpdateTimeNull.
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

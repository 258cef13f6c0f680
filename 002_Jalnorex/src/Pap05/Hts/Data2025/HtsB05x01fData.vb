Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB05x01f, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB05x01fData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its one table, whose constructor defines all columns and the
        ''' two-column key.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB05x01fData")
            Me.Tables.Add(New M_HtsB05x01fDataTable())
        End Sub

        Public ReadOnly Property M_HtsB05x01f() As M_HtsB05x01fDataTable
            Get
                ' The table is found by the name set in its constructor, so the cast holds only
                ' while both use "M_HtsB05x01f"; if they differ, the name lookup finds no table.
                Return CType(Me.Tables("M_HtsB05x01f"), M_HtsB05x01fDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB05x01fDataTable
            Inherits TypedDataTable(Of M_HtsB05x01fRow)

            ''' <summary>
            ''' The column names here are the strings that every row accessor below indexes by, and
            ''' the Date, Decimal, Integer and Byte() types decide what the typed getters can cast
            ''' or convert.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB05x01f")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("KishuShihonTotal", GetType(Decimal))
                Me.Columns.Add("TokiGenshoTotal", GetType(Decimal))
                Me.Columns.Add("TokiZokaTotal", GetType(Decimal))
                Me.Columns.Add("SashihikiShihonTotal", GetType(Decimal))
                Me.Columns.Add("Biko", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Passing True makes JimushoID plus NaibuID the primary key, so neither may be
                ' DBNull; for example, rows ("A", 1) and ("A", 2) can coexist, but a second ("A",
                ' 1) is rejected with a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            ''' <summary>
            ''' The new row is detached, with every cell DBNull, until it reaches
            ''' AddM_HtsB05x01fRow; the cast relies on the TypedDataTable base producing
            ''' M_HtsB05x01fRow instances.
            ''' </summary>
            Public Function NewM_HtsB05x01fRow() As M_HtsB05x01fRow
                Return CType(Me.NewRow(), M_HtsB05x01fRow)
            End Function

            ''' <summary>
            ''' The key rules apply at this point, so both key cells must hold values that no
            ''' existing row already uses.
            ''' </summary>
            Public Sub AddM_HtsB05x01fRow(ByVal row As M_HtsB05x01fRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB05x01fRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows only come from the table's NewRow path, which supplies the builder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column: setting it on an attached row re-checks uniqueness against the other
            ''' rows, and storing DBNull through NJimushoID breaks the non-null key rule.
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
            ''' The N-prefixed pairs hand back the stored Object, including DBNull.Value, where the
            ''' typed property would first pass it through NStr, NDec or NInt.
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
            ''' The four total columns offer no null test or null setter, so an empty total is
            ''' written and detected only through the matching N-prefixed property.
            ''' </summary>
            Public Property KishuShihonTotal() As Decimal
                Get
                    Return NDec(Me("KishuShihonTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KishuShihonTotal") = value
                End Set
            End Property

            Public Property NKishuShihonTotal() As Object
                Get
                    Return Me("KishuShihonTotal")
                End Get
                Set(ByVal value As Object)
                    Me("KishuShihonTotal") = value
                End Set
            End Property

            Public Property TokiGenshoTotal() As Decimal
                Get
                    Return NDec(Me("TokiGenshoTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiGenshoTotal") = value
                End Set
            End Property

            Public Property NTokiGenshoTotal() As Object
                Get
                    Return Me("TokiGenshoTotal")
                End Get
                Set(ByVal value As Object)
                    Me("TokiGenshoTotal") = value
                End Set
            End Property

            Public Property TokiZokaTotal() As Decimal
                Get
                    Return NDec(Me("TokiZokaTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiZokaTotal") = value
                End Set
            End Property

            Public Property NTokiZokaTotal() As Object
                Get
                    Return Me("TokiZokaTotal")
                End Get
                Set(ByVal value As Object)
                    Me("TokiZokaTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' This stores whatever Decimal it is given; it is not computed in this class from the
            ''' other three totals.
            ''' </summary>
            Public Property SashihikiShihonTotal() As Decimal
                Get
                    Return NDec(Me("SashihikiShihonTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiShihonTotal") = value
                End Set
            End Property

            Public Property NSashihikiShihonTotal() As Object
                Get
                    Return Me("SashihikiShihonTotal")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiShihonTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' Biko is the only text column besides the key and the user ID; it can be tested for
            ''' and cleared to DBNull.
            ''' </summary>
            Public Property Biko() As String
                Get
                    Return NStr(Me("Biko"))
                End Get
                Set(ByVal value As String)
                    Me("Biko") = value
                End Set
            End Property

            Public Property NBiko() As Object
                Get
                    Return Me("Biko")
                End Get
                Set(ByVal value As Object)
                    Me("Biko") = value
                End Set
            End Property

            ''' <summary>
            ''' Reads the DBNull state directly from the cell, without NStr, so this tells an empty
            ''' note apart from whatever NStr returns for one.
            ''' </summary>
            Public Function IsBikoNull() As Boolean
                Return Me.IsNull("Biko")
            End Function

            Public Sub SetBikoNull()
                Me("Biko") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The direct cast throws InvalidCastException on a DBNull cell, which is the state of
            ''' every new row, so call IsRowVersionNull before reading.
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

            ''' <summary>
            ''' Like RowVersion, this casts without a helper, so reading an unset cell throws; check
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

        End Class

    End Class

End Namespace

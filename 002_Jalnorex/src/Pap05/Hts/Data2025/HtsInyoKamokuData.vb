Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsInyoKamoku, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsInyoKamokuData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its one table already attached, so the typed accessor below can
        ''' return it without building anything.
        ''' </summary>
        Public Sub New()
            ' Passed to the base as DataSetName, the root element name ADO.NET uses for the set's
            ' XML form.
            MyBase.New("HtsInyoKamokuData")
            Me.Tables.Add(New M_HtsInyoKamokuDataTable())
        End Sub

        Public ReadOnly Property M_HtsInyoKamoku() As M_HtsInyoKamokuDataTable
            Get
                ' The lookup must use the same name the table gives its base constructor;
                ' otherwise Tables yields Nothing and the cast returns Nothing.
                Return CType(Me.Tables("M_HtsInyoKamoku"), M_HtsInyoKamokuDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsInyoKamokuDataTable
            Inherits TypedDataTable(Of M_HtsInyoKamokuRow)

            ''' <summary>
            ''' Declares eleven columns, and their ordinals follow this list, from LastUpdateUserID
            ''' at 0 to RowVersion at 10. Both InyoKamokuCode columns are Decimal, not String, so
            ''' their values compare and sort as numbers.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsInyoKamoku")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("InyoChohyoKbn", GetType(String))
                Me.Columns.Add("InyoKamokuCode1", GetType(Decimal))
                Me.Columns.Add("InyoKamokuCode2", GetType(Decimal))
                Me.Columns.Add("InyokamokuName", GetType(String))
                Me.Columns.Add("InyokamokuKingaku", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' True makes JimushoID, NaibuID and MeisaiID the primary key: those columns cannot
                ' hold DBNull, each triple is unique, and Rows.Find takes the three values in that
                ' order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' Rows can only come from here, because the row constructor is Friend and depends on
            ''' the builder NewRow passes in. The new row is detached, and all its cells are DBNull.
            ''' </summary>
            Public Function NewM_HtsInyoKamokuRow() As M_HtsInyoKamokuRow
                Return CType(Me.NewRow(), M_HtsInyoKamokuRow)
            End Function

            ''' <summary>
            ''' Adding checks the key, so a row still missing a key value, or repeating an existing
            ''' triple, raises an exception and is not attached.
            ''' </summary>
            Public Sub AddM_HtsInyoKamokuRow(ByVal row As M_HtsInyoKamokuRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Each typed property reads or writes its column through the DataRow indexer. Setting one
        ''' on an attached, Unchanged row makes its RowState Modified.
        ''' </summary>
        Public Class M_HtsInyoKamokuRow
            Inherits Global.System.Data.DataRow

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
                    ' CType from DBNull to Date raises InvalidCastException, so rows whose time is
                    ' unset must be checked with IsLastUpdateTimeNull first.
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
            ''' Key column: a value that repeats another attached row's triple throws
            ''' ConstraintException on assignment, or at EndEdit when the row is being edited inside
            ''' BeginEdit.
            ''' </summary>
            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property InyoChohyoKbn() As String
                Get
                    Return NStr(Me("InyoChohyoKbn"))
                End Get
                Set(ByVal value As String)
                    Me("InyoChohyoKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Counterpart of InyoChohyoKbn typed as Object: its getter returns the raw cell,
            ''' DBNull.Value included, without the helper call, and its setter accepts DBNull.Value
            ''' to clear the cell. The same pattern holds for the other N-prefixed properties below.
            ''' </summary>
            Public Property NInyoChohyoKbn() As Object
                Get
                    Return Me("InyoChohyoKbn")
                End Get
                Set(ByVal value As Object)
                    Me("InyoChohyoKbn") = value
                End Set
            End Property

            Public Property InyoKamokuCode1() As Decimal
                Get
                    Return NDec(Me("InyoKamokuCode1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("InyoKamokuCode1") = value
                End Set
            End Property

            ''' <summary>
            ''' A value that is not a Decimal is converted by ADO.NET on assignment. For example,
            ''' the string "12" is stored as 12, while "abc" raises ArgumentException and the cell
            ''' keeps its old value.
            ''' </summary>
            Public Property NInyoKamokuCode1() As Object
                Get
                    Return Me("InyoKamokuCode1")
                End Get
                Set(ByVal value As Object)
                    Me("InyoKamokuCode1") = value
                End Set
            End Property

            Public Function IsInyoKamokuCode1Null() As Boolean
                Return Me.IsNull("InyoKamokuCode1")
            End Function

            Public Sub SetInyoKamokuCode1Null()
                Me("InyoKamokuCode1") = Global.System.Convert.DBNull
            End Sub

            Public Property InyoKamokuCode2() As Decimal
                Get
                    Return NDec(Me("InyoKamokuCode2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("InyoKamokuCode2") = value
                End Set
            End Property

            Public Property NInyoKamokuCode2() As Object
                Get
                    Return Me("InyoKamokuCode2")
                End Get
                Set(ByVal value As Object)
                    Me("InyoKamokuCode2") = value
                End Set
            End Property

            Public Function IsInyoKamokuCode2Null() As Boolean
                Return Me.IsNull("InyoKamokuCode2")
            End Function

            Public Sub SetInyoKamokuCode2Null()
                Me("InyoKamokuCode2") = Global.System.Convert.DBNull
            End Sub

            Public Property InyokamokuName() As String
                Get
                    Return NStr(Me("InyokamokuName"))
                End Get
                Set(ByVal value As String)
                    Me("InyokamokuName") = value
                End Set
            End Property

            Public Property NInyokamokuName() As Object
                Get
                    Return Me("InyokamokuName")
                End Get
                Set(ByVal value As Object)
                    Me("InyokamokuName") = value
                End Set
            End Property

            ''' <summary>
            ''' InyokamokuKingaku has SetInyokamokuKingakuNull but no IsNull method. To test it,
            ''' compare NInyokamokuKingaku with DBNull.Value or call the row's IsNull.
            ''' </summary>
            Public Property InyokamokuKingaku() As Decimal
                Get
                    Return NDec(Me("InyokamokuKingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("InyokamokuKingaku") = value
                End Set
            End Property

            Public Property NInyokamokuKingaku() As Object
                Get
                    Return Me("InyokamokuKingaku")
                End Get
                Set(ByVal value As Object)
                    Me("InyokamokuKingaku") = value
                End Set
            End Property

            Public Sub SetInyokamokuKingakuNull()
                Me("InyokamokuKingaku") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' A new row's RowVersion is DBNull, which makes this cast throw
                    ' InvalidCastException, so check IsRowVersionNull before reading.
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
                ' After clearing, IsRowVersionNull returns True and the getter throws until a new
                ' array is stored.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace

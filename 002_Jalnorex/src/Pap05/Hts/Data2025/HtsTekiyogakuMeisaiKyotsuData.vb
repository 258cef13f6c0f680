Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsTekiyogakuMeisaiKyotsu, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsTekiyogakuMeisaiKyotsuData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with a single table whose constructor defines the columns and the
        ''' primary key.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsTekiyogakuMeisaiKyotsuData")
            Me.Tables.Add(New M_HtsTekiyogakuMeisaiKyotsuDataTable())
        End Sub

        Public ReadOnly Property M_HtsTekiyogakuMeisaiKyotsu() As M_HtsTekiyogakuMeisaiKyotsuDataTable
            Get
                ' The lookup name must equal the name the table constructor passes to MyBase.New.
                ' Otherwise the lookup returns Nothing and this property returns Nothing.
                Return CType(Me.Tables("M_HtsTekiyogakuMeisaiKyotsu"), M_HtsTekiyogakuMeisaiKyotsuDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsTekiyogakuMeisaiKyotsuDataTable
            Inherits TypedDataTable(Of M_HtsTekiyogakuMeisaiKyotsuRow)

            ''' <summary>
            ''' Declares nine columns. Their Add order fixes the ordinals and ItemArray positions,
            ''' so, for example, JimushoID is ordinal 4 and NaibuID is ordinal 5.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsTekiyogakuMeisaiKyotsu")
                Me.Columns.Add("TeishutsuKbn", GetType(String))
                Me.Columns.Add("JigyoshumokuKbn", GetType(Boolean))
                Me.Columns.Add("Jigyoshumoku", GetType(Decimal))
                Me.Columns.Add("GyoshuNumber", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The final True makes this constraint the primary key, so (JimushoID, NaibuID)
                ' becomes the table key and neither column accepts DBNull. Adding a second row
                ' with the same pair, such as ("X", 1) twice, throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            Public Function NewM_HtsTekiyogakuMeisaiKyotsuRow() As M_HtsTekiyogakuMeisaiKyotsuRow
                ' The cast relies on the base table building rows of this typed class. The
                ' returned row stays detached until it is added.
                Return CType(Me.NewRow(), M_HtsTekiyogakuMeisaiKyotsuRow)
            End Function

            Public Sub AddM_HtsTekiyogakuMeisaiKyotsuRow(ByVal row As M_HtsTekiyogakuMeisaiKyotsuRow)
                ' Attaching the row is the point where the primary-key constraint is checked.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsTekiyogakuMeisaiKyotsuRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' A DataRowBuilder can only come from the table, so rows are obtained through
            ''' NewM_HtsTekiyogakuMeisaiKyotsuRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property TeishutsuKbn() As String
                Get
                    Return NStr(Me("TeishutsuKbn"))
                End Get
                Set(ByVal value As String)
                    Me("TeishutsuKbn") = value
                End Set
            End Property

            Public Property JigyoshumokuKbn() As Boolean
                Get
                    ' The flag is returned after passing through NBool. The raw column value
                    ' remains reachable through the untyped indexer.
                    Return NBool(Me("JigyoshumokuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoshumokuKbn") = value
                End Set
            End Property

            Public Property Jigyoshumoku() As Decimal
                Get
                    Return NDec(Me("Jigyoshumoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jigyoshumoku") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw view of the Jigyoshumoku column. The getter returns DBNull as is, and the setter
            ''' accepts DBNull.Value to clear the column. A value the column cannot convert to
            ''' Decimal throws ArgumentException.
            ''' </summary>
            Public Property NJigyoshumoku() As Object
                Get
                    Return Me("Jigyoshumoku")
                End Get
                Set(ByVal value As Object)
                    Me("Jigyoshumoku") = value
                End Set
            End Property

            Public Property GyoshuNumber() As String
                Get
                    Return NStr(Me("GyoshuNumber"))
                End Get
                Set(ByVal value As String)
                    Me("GyoshuNumber") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw view of GyoshuNumber that exposes DBNull directly and lets callers store
            ''' DBNull.Value, in contrast to the NStr-based GyoshuNumber property above.
            ''' </summary>
            Public Property NGyoshuNumber() As Object
                Get
                    Return Me("GyoshuNumber")
                End Get
                Set(ByVal value As Object)
                    Me("GyoshuNumber") = value
                End Set
            End Property

            Public Function IsGyoshuNumberNull() As Boolean
                Return Me.IsNull("GyoshuNumber")
            End Function

            ''' <summary>
            ''' First part of the primary key. Assigning a value that duplicates another row's
            ''' JimushoID and NaibuID pair violates the constraint.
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

            Public Property RowVersion() As Byte()
                Get
                    ' Direct cast to Byte(), so this getter throws InvalidCastException when
                    ' RowVersion is DBNull. Check IsRowVersionNull first.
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
                    ' Direct cast to Date, so this getter throws on DBNull. IsLastUpdateTimeNull
                    ' guards it.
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

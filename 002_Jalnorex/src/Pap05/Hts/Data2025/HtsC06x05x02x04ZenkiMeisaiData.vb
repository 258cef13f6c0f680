Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x05x02x04ZenkiMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x05x02x04ZenkiMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single table already added, so callers can use
        ''' M_HtsC06x05x02x04ZenkiMeisai at once. The name passed to the base becomes DataSetName,
        ''' which is the root element name in XML reads and writes.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x05x02x04ZenkiMeisaiData")
            Me.Tables.Add(New M_HtsC06x05x02x04ZenkiMeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Resolves the table by name on every call. It returns Nothing if the table has been
        ''' removed from Tables.
        ''' </summary>
        Public ReadOnly Property M_HtsC06x05x02x04ZenkiMeisai() As M_HtsC06x05x02x04ZenkiMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsC06x05x02x04ZenkiMeisai"), M_HtsC06x05x02x04ZenkiMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Same column names and types as the Touki table in this namespace, but in a different
        ''' order. This table also has no typed lookup method.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsC06x05x02x04ZenkiMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC06x05x02x04ZenkiMeisaiRow)

            ''' <summary>
            ''' JimushoID is the third column here, not the twelfth. Code that relies on ItemArray
            ''' or column indexes must not treat the two tables as interchangeable. No column has a
            ''' DefaultValue, so new rows start with DBNull everywhere.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC06x05x02x04ZenkiMeisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("KogaishaName", GetType(String))
                Me.Columns.Add("KogaishaAddress", GetType(String))
                Me.Columns.Add("HakkoKabu", GetType(Decimal))
                Me.Columns.Add("HoyuJikoKabu", GetType(Decimal))
                Me.Columns.Add("KansetsuHoyuKabu", GetType(Decimal))
                Me.Columns.Add("HoyuKabuChoboGaku", GetType(Decimal))
                Me.Columns.Add("KashitsukeGaku", GetType(Decimal))
                Me.Columns.Add("ShasaiGaku", GetType(Decimal))
                Me.Columns.Add("MochikabuRate", GetType(Decimal))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("KashitukeShasaiGaku", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The final True marks the constraint as the table's primary key. Its three
                ' columns then refuse DBNull, and Rows.Find(New Object() {jimushoID, naibuID,
                ' meisaiID}) can look rows up in this order. "Constraint1" is the name the
                ' constraint is listed under in Constraints.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The cast relies on the TypedDataTable base creating M_HtsC06x05x02x04ZenkiMeisaiRow
            ''' instances. The new row is detached, and no key check happens yet.
            ''' </summary>
            Public Function NewM_HtsC06x05x02x04ZenkiMeisaiRow() As M_HtsC06x05x02x04ZenkiMeisaiRow
                Return CType(Me.NewRow(), M_HtsC06x05x02x04ZenkiMeisaiRow)
            End Function

            ''' <summary>
            ''' The key from the constructor is enforced here. If a row repeats an existing
            ''' JimushoID, NaibuID and MeisaiID, Add throws ConstraintException. If any key column
            ''' is still DBNull, it throws NoNullAllowedException. So set all three key columns
            ''' before adding.
            ''' </summary>
            Public Sub AddM_HtsC06x05x02x04ZenkiMeisaiRow(ByVal row As M_HtsC06x05x02x04ZenkiMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Rows only come from the table. The Friend constructor needs the DataRowBuilder that
        ''' DataTable passes in, so code in other assemblies uses
        ''' NewM_HtsC06x05x02x04ZenkiMeisaiRow.
        ''' </summary>
        Public Class M_HtsC06x05x02x04ZenkiMeisaiRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Read through NStr instead of a direct cast. IsLastUpdateUserIDNull is the way to
            ''' tell a stored DBNull apart.
            ''' </summary>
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
            ''' CType from DBNull to Date throws InvalidCastException, and new rows start with
            ''' DBNull. Check IsLastUpdateTimeNull first.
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

            ''' <summary>
            ''' This is the first key column, so it has no N-prefixed or SetNull accessor. Once the
            ''' row has been added, assigning a value that another row already has throws
            ''' ConstraintException.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property KogaishaName() As String
                Get
                    Return NStr(Me("KogaishaName"))
                End Get
                Set(ByVal value As String)
                    Me("KogaishaName") = value
                End Set
            End Property

            ''' <summary>
            ''' This N-prefixed Object accessor reads and writes the stored value unconverted,
            ''' DBNull included. Assigning DBNull.Value here is how the name is cleared, because
            ''' there is no SetKogaishaNameNull.
            ''' </summary>
            Public Property NKogaishaName() As Object
                Get
                    Return Me("KogaishaName")
                End Get
                Set(ByVal value As Object)
                    Me("KogaishaName") = value
                End Set
            End Property

            Public Property KogaishaAddress() As String
                Get
                    Return NStr(Me("KogaishaAddress"))
                End Get
                Set(ByVal value As String)
                    Me("KogaishaAddress") = value
                End Set
            End Property

            Public Property NKogaishaAddress() As Object
                Get
                    Return Me("KogaishaAddress")
                End Get
                Set(ByVal value As Object)
                    Me("KogaishaAddress") = value
                End Set
            End Property

            ''' <summary>
            ''' Amounts are read through NDec instead of a direct cast.
            ''' </summary>
            Public Property HakkoKabu() As Decimal
                Get
                    Return NDec(Me("HakkoKabu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HakkoKabu") = value
                End Set
            End Property

            Public Property NHakkoKabu() As Object
                Get
                    Return Me("HakkoKabu")
                End Get
                Set(ByVal value As Object)
                    Me("HakkoKabu") = value
                End Set
            End Property

            ''' <summary>
            ''' Gives the same result as assigning DBNull.Value through NHakkoKabu. The amount
            ''' columns from HakkoKabu through ShasaiGaku each have a method like this.
            ''' </summary>
            Public Sub SetHakkoKabuNull()
                Me("HakkoKabu") = Global.System.Convert.DBNull
            End Sub

            Public Property HoyuJikoKabu() As Decimal
                Get
                    Return NDec(Me("HoyuJikoKabu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HoyuJikoKabu") = value
                End Set
            End Property

            Public Property NHoyuJikoKabu() As Object
                Get
                    Return Me("HoyuJikoKabu")
                End Get
                Set(ByVal value As Object)
                    Me("HoyuJikoKabu") = value
                End Set
            End Property

            Public Sub SetHoyuJikoKabuNull()
                Me("HoyuJikoKabu") = Global.System.Convert.DBNull
            End Sub

            Public Property KansetsuHoyuKabu() As Decimal
                Get
                    Return NDec(Me("KansetsuHoyuKabu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KansetsuHoyuKabu") = value
                End Set
            End Property

            Public Property NKansetsuHoyuKabu() As Object
                Get
                    Return Me("KansetsuHoyuKabu")
                End Get
                Set(ByVal value As Object)
                    Me("KansetsuHoyuKabu") = value
                End Set
            End Property

            Public Sub SetKansetsuHoyuKabuNull()
                Me("KansetsuHoyuKabu") = Global.System.Convert.DBNull
            End Sub

            Public Property HoyuKabuChoboGaku() As Decimal
                Get
                    Return NDec(Me("HoyuKabuChoboGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HoyuKabuChoboGaku") = value
                End Set
            End Property

            Public Property NHoyuKabuChoboGaku() As Object
                Get
                    Return Me("HoyuKabuChoboGaku")
                End Get
                Set(ByVal value As Object)
                    Me("HoyuKabuChoboGaku") = value
                End Set
            End Property

            Public Sub SetHoyuKabuChoboGakuNull()
                Me("HoyuKabuChoboGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Each setter changes only its own column. Nothing in this row recalculates
            ''' KashitukeShasaiGaku from KashitsukeGaku or ShasaiGaku.
            ''' </summary>
            Public Property KashitsukeGaku() As Decimal
                Get
                    Return NDec(Me("KashitsukeGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KashitsukeGaku") = value
                End Set
            End Property

            Public Property NKashitsukeGaku() As Object
                Get
                    Return Me("KashitsukeGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KashitsukeGaku") = value
                End Set
            End Property

            Public Sub SetKashitsukeGakuNull()
                Me("KashitsukeGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property ShasaiGaku() As Decimal
                Get
                    Return NDec(Me("ShasaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShasaiGaku") = value
                End Set
            End Property

            Public Property NShasaiGaku() As Object
                Get
                    Return Me("ShasaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ShasaiGaku") = value
                End Set
            End Property

            Public Sub SetShasaiGakuNull()
                Me("ShasaiGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' MochikabuRate has no SetNull method. Clear it through NMochikabuRate.
            ''' </summary>
            Public Property MochikabuRate() As Decimal
                Get
                    Return NDec(Me("MochikabuRate"))
                End Get
                Set(ByVal value As Decimal)
                    Me("MochikabuRate") = value
                End Set
            End Property

            Public Property NMochikabuRate() As Object
                Get
                    Return Me("MochikabuRate")
                End Get
                Set(ByVal value As Object)
                    Me("MochikabuRate") = value
                End Set
            End Property

            ''' <summary>
            ''' This is a key column read through NInt. After the row is added, it can no longer be
            ''' set to DBNull.
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' This is the third key column. Together with JimushoID and NaibuID, it must form a
            ''' combination that no other row in the table has.
            ''' </summary>
            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            ''' <summary>
            ''' There is no SetNull method for this column. NKashitukeShasaiGaku is how it is
            ''' cleared.
            ''' </summary>
            Public Property KashitukeShasaiGaku() As Decimal
                Get
                    Return NDec(Me("KashitukeShasaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KashitukeShasaiGaku") = value
                End Set
            End Property

            Public Property NKashitukeShasaiGaku() As Object
                Get
                    Return Me("KashitukeShasaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KashitukeShasaiGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' CType from DBNull to Byte() throws InvalidCastException, so test IsRowVersionNull
            ''' before reading.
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

            ''' <summary>
            ''' Puts RowVersion back into the same state a newly created row has.
            ''' </summary>
            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace

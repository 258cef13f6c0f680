Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB14x02Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB14x02MeisaiData
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New("HtsB14x02MeisaiData")
            Me.Tables.Add(New M_HtsB14x02MeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB14x02Meisai() As M_HtsB14x02MeisaiDataTable
            Get
                ' The table is looked up by name on every call, not cached. If no table has that
                ' name the result is Nothing, and a table of that name that is not
                ' M_HtsB14x02MeisaiDataTable makes the cast throw InvalidCastException.
                Return CType(Me.Tables("M_HtsB14x02Meisai"), M_HtsB14x02MeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB14x02MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB14x02MeisaiRow)

            ''' <summary>
            ''' The Columns.Add order below fixes each column's position, and so the order of a
            ''' row's ItemArray.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB14x02Meisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("ShiteiKifuOrShishutsuDate", GetType(Date))
                Me.Columns.Add("KifuGaku", GetType(Decimal))
                Me.Columns.Add("SohoGaitoKbn", GetType(Boolean))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("MeisaiKbn", GetType(String))
                Me.Columns.Add("ShiteiKifusakiOrJutakushaName", GetType(String))
                Me.Columns.Add("ShiteiAddress", GetType(String))
                Me.Columns.Add("ShiteiShitoOrShintakuName", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The final True makes JimushoID, NaibuID and MeisaiID the primary key, which
                ' Rows.Find and duplicate checks use. For example, keys ("A", 1, 1) and ("A", 1,
                ' 2) can coexist, but a second ("A", 1, 1) row is rejected while constraints are
                ' enforced.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' Creates a detached row that is not yet counted in Rows; AddM_HtsB14x02MeisaiRow or
            ''' Rows.Add must follow.
            ''' </summary>
            Public Function NewM_HtsB14x02MeisaiRow() As M_HtsB14x02MeisaiRow
                ' The cast succeeds only when the base table's NewRow builds M_HtsB14x02MeisaiRow
                ' instances; otherwise it throws InvalidCastException.
                Return CType(Me.NewRow(), M_HtsB14x02MeisaiRow)
            End Function

            Public Sub AddM_HtsB14x02MeisaiRow(ByVal row As M_HtsB14x02MeisaiRow)
                ' A row whose key repeats an existing one raises ConstraintException, and a row
                ' that already belongs to another table raises ArgumentException.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB14x02MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend, so rows come only from the table through a
            ''' DataRowBuilder, never from outside code.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' The read goes through NStr, while the setter below stores the given string
                    ' without any conversion.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Lets callers test for DBNull before using a value that was read.
            ''' </summary>
            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' A plain CType with no N helper, so a stored DBNull makes this throw
                    ' InvalidCastException; callers should check IsLastUpdateTimeNull first.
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
            ''' The getter is a direct CType, so a DBNull date throws. No IsNull function exists for
            ''' this column, so callers test NShiteiKifuOrShishutsuDate against DBNull instead.
            ''' </summary>
            Public Property ShiteiKifuOrShishutsuDate() As Date
                Get
                    Return CType(Me("ShiteiKifuOrShishutsuDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ShiteiKifuOrShishutsuDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Each N-prefixed property reads and writes the raw stored Object, DBNull included,
            ''' with no conversion, and so can store DBNull through its setter.
            ''' </summary>
            Public Property NShiteiKifuOrShishutsuDate() As Object
                Get
                    Return Me("ShiteiKifuOrShishutsuDate")
                End Get
                Set(ByVal value As Object)
                    Me("ShiteiKifuOrShishutsuDate") = value
                End Set
            End Property

            Public Sub SetShiteiKifuOrShishutsuDateNull()
                Me("ShiteiKifuOrShishutsuDate") = Global.System.Convert.DBNull
            End Sub

            Public Property KifuGaku() As Decimal
                Get
                    ' Reads go through NDec, while NKifuGaku gives the raw value for callers that
                    ' must tell a DBNull apart from a number.
                    Return NDec(Me("KifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KifuGaku") = value
                End Set
            End Property

            Public Property NKifuGaku() As Object
                Get
                    Return Me("KifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KifuGaku") = value
                End Set
            End Property

            Public Sub SetKifuGakuNull()
                Me("KifuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' No null setter exists for SohoGaitoKbn, so DBNull can only be written through
            ''' NSohoGaitoKbn.
            ''' </summary>
            Public Property SohoGaitoKbn() As Boolean
                Get
                    Return NBool(Me("SohoGaitoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SohoGaitoKbn") = value
                End Set
            End Property

            Public Property NSohoGaitoKbn() As Object
                Get
                    Return Me("SohoGaitoKbn")
                End Get
                Set(ByVal value As Object)
                    Me("SohoGaitoKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' The three key columns JimushoID, NaibuID and MeisaiID have only typed accessors,
            ''' with no N property and no null methods.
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

            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            ''' <summary>
            ''' MeisaiKbn is one of the few columns with a typed accessor, a raw accessor and both
            ''' null methods.
            ''' </summary>
            Public Property MeisaiKbn() As String
                Get
                    Return NStr(Me("MeisaiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("MeisaiKbn") = value
                End Set
            End Property

            Public Property NMeisaiKbn() As Object
                Get
                    Return Me("MeisaiKbn")
                End Get
                Set(ByVal value As Object)
                    Me("MeisaiKbn") = value
                End Set
            End Property

            Public Function IsMeisaiKbnNull() As Boolean
                Return Me.IsNull("MeisaiKbn")
            End Function

            Public Sub SetMeisaiKbnNull()
                Me("MeisaiKbn") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This column and the two after it have no IsNull method, so callers test their N
            ''' properties against DBNull.
            ''' </summary>
            Public Property ShiteiKifusakiOrJutakushaName() As String
                Get
                    Return NStr(Me("ShiteiKifusakiOrJutakushaName"))
                End Get
                Set(ByVal value As String)
                    Me("ShiteiKifusakiOrJutakushaName") = value
                End Set
            End Property

            Public Property NShiteiKifusakiOrJutakushaName() As Object
                Get
                    Return Me("ShiteiKifusakiOrJutakushaName")
                End Get
                Set(ByVal value As Object)
                    Me("ShiteiKifusakiOrJutakushaName") = value
                End Set
            End Property

            Public Property ShiteiAddress() As String
                Get
                    Return NStr(Me("ShiteiAddress"))
                End Get
                Set(ByVal value As String)
                    Me("ShiteiAddress") = value
                End Set
            End Property

            Public Property NShiteiAddress() As Object
                Get
                    Return Me("ShiteiAddress")
                End Get
                Set(ByVal value As Object)
                    Me("ShiteiAddress") = value
                End Set
            End Property

            Public Property ShiteiShitoOrShintakuName() As String
                Get
                    Return NStr(Me("ShiteiShitoOrShintakuName"))
                End Get
                Set(ByVal value As String)
                    Me("ShiteiShitoOrShintakuName") = value
                End Set
            End Property

            Public Property NShiteiShitoOrShintakuName() As Object
                Get
                    Return Me("ShiteiShitoOrShintakuName")
                End Get
                Set(ByVal value As Object)
                    Me("ShiteiShitoOrShintakuName") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A stored DBNull fails this cast with InvalidCastException, so callers should
                    ' test IsRowVersionNull first.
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
                ' Clearing RowVersion stores DBNull, after which the RowVersion getter throws
                ' until a new byte array is set.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace

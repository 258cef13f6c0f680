Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB07x03Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB07x03MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and adds its only table; the M_HtsB07x03Meisai property below finds
        ''' that table by the name "M_HtsB07x03Meisai", so the two names must stay in step.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB07x03MeisaiData")
            Me.Tables.Add(New M_HtsB07x03MeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB07x03Meisai() As M_HtsB07x03MeisaiDataTable
            Get
                ' DataTableCollection returns Nothing for an unknown name, so this returns Nothing
                ' rather than throwing if the table has been removed from Tables.
                Return CType(Me.Tables("M_HtsB07x03Meisai"), M_HtsB07x03MeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Schema of eleven columns plus a three-column key, with rows typed as
        ''' M_HtsB07x03MeisaiRow through the generic base.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB07x03MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB07x03MeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB07x03Meisai")
                ' Columns are added with default settings, so any column that is not part of the
                ' key accepts DBNull; the N-prefixed and Is…Null members on the row class exist to
                ' handle that.
                Me.Columns.Add("ChoseimaeKojoMisaiKessonGaku", GetType(Decimal))
                Me.Columns.Add("JigyoNendoDateFrom", GetType(Date))
                Me.Columns.Add("JigyoNendoDateTo", GetType(Date))
                Me.Columns.Add("KessonJogaiGaku", GetType(Decimal))
                Me.Columns.Add("SashihikiKojoMisaiKessonGaku", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The final True makes JimushoID, NaibuID and MeisaiID the table's primary key.
                ' For example, adding a second row with the same office, NaibuID 5 and MeisaiID 1
                ' throws ConstraintException, while MeisaiID 2 is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' Returns a detached row that has the table's schema but is not yet in Rows; the cast
            ''' succeeds only when the base table builds M_HtsB07x03MeisaiRow instances.
            ''' </summary>
            Public Function NewM_HtsB07x03MeisaiRow() As M_HtsB07x03MeisaiRow
                Return CType(Me.NewRow(), M_HtsB07x03MeisaiRow)
            End Function

            ''' <summary>
            ''' Rows.Add checks the key constraint at this point and throws on a duplicate key; a
            ''' row that already belongs to a table is rejected with ArgumentException.
            ''' </summary>
            Public Sub AddM_HtsB07x03MeisaiRow(ByVal row As M_HtsB07x03MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Typed access to one row, with one property per column; several nullable columns also
        ''' have an N-prefixed Object property and Is…Null/Set…Null helpers.
        ''' </summary>
        Public Class M_HtsB07x03MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so callers obtain rows through NewM_HtsB07x03MeisaiRow rather than
            ''' constructing them.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The getter passes the stored object through NDec instead of casting, so what a
            ''' DBNull cell yields depends on NDec; the setter always stores a boxed Decimal and
            ''' cannot write DBNull.
            ''' </summary>
            Public Property ChoseimaeKojoMisaiKessonGaku() As Decimal
                Get
                    Return NDec(Me("ChoseimaeKojoMisaiKessonGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ChoseimaeKojoMisaiKessonGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' Exposes the raw cell so a caller can read DBNull or assign Convert.DBNull, which the
            ''' Decimal property cannot represent.
            ''' </summary>
            Public Property NChoseimaeKojoMisaiKessonGaku() As Object
                Get
                    Return Me("ChoseimaeKojoMisaiKessonGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseimaeKojoMisaiKessonGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' A direct CType from DBNull throws InvalidCastException, so call
            ''' IsJigyoNendoDateFromNull before reading a row whose date may be unset.
            ''' </summary>
            Public Property JigyoNendoDateFrom() As Date
                Get
                    Return CType(Me("JigyoNendoDateFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoDateFrom") = value
                End Set
            End Property

            Public Property NJigyoNendoDateFrom() As Object
                Get
                    Return Me("JigyoNendoDateFrom")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoDateFrom") = value
                End Set
            End Property

            Public Function IsJigyoNendoDateFromNull() As Boolean
                Return Me.IsNull("JigyoNendoDateFrom")
            End Function

            ''' <summary>
            ''' After this call the Date getter throws until a date is assigned again;
            ''' NJigyoNendoDateFrom still reads DBNull without error.
            ''' </summary>
            Public Sub SetJigyoNendoDateFromNull()
                Me("JigyoNendoDateFrom") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same pattern as JigyoNendoDateFrom: an unset cell makes this getter throw, so test
            ''' IsJigyoNendoDateToNull first.
            ''' </summary>
            Public Property JigyoNendoDateTo() As Date
                Get
                    Return CType(Me("JigyoNendoDateTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoDateTo") = value
                End Set
            End Property

            Public Property NJigyoNendoDateTo() As Object
                Get
                    Return Me("JigyoNendoDateTo")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoDateTo") = value
                End Set
            End Property

            Public Function IsJigyoNendoDateToNull() As Boolean
                Return Me.IsNull("JigyoNendoDateTo")
            End Function

            Public Sub SetJigyoNendoDateToNull()
                Me("JigyoNendoDateTo") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same read path as ChoseimaeKojoMisaiKessonGaku, and it is one of the decimal columns
            ''' that also has Is…Null/Set…Null helpers.
            ''' </summary>
            Public Property KessonJogaiGaku() As Decimal
                Get
                    Return NDec(Me("KessonJogaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KessonJogaiGaku") = value
                End Set
            End Property

            Public Property NKessonJogaiGaku() As Object
                Get
                    Return Me("KessonJogaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KessonJogaiGaku") = value
                End Set
            End Property

            Public Function IsKessonJogaiGakuNull() As Boolean
                Return Me.IsNull("KessonJogaiGaku")
            End Function

            Public Sub SetKessonJogaiGakuNull()
                Me("KessonJogaiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SashihikiKojoMisaiKessonGaku() As Decimal
                Get
                    Return NDec(Me("SashihikiKojoMisaiKessonGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiKojoMisaiKessonGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' SashihikiKojoMisaiKessonGaku has no Is…Null helper, so callers check this raw value
            ''' against DBNull instead.
            ''' </summary>
            Public Property NSashihikiKojoMisaiKessonGaku() As Object
                Get
                    Return Me("SashihikiKojoMisaiKessonGaku")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiKojoMisaiKessonGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' JimushoID is one part of the primary key together with NaibuID and MeisaiID;
            ''' changing it on a row already in the table is checked against the key constraint.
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
            ''' Reads go through NInt rather than a cast, and NaibuID is the second part of the key.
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
            ''' Third part of the key, so rows that share the first two parts must differ here.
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
            ''' Read by direct cast, so DBNull, as on a row built with NewM_HtsB07x03MeisaiRow and
            ''' never filled, makes this throw; check IsRowVersionNull first.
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

            ''' <summary>
            ''' Read through NStr, so an unset cell follows NStr's handling rather than throwing
            ''' like the Date and Byte() getters do.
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

            Public Property LastUpdateTime() As Date
                Get
                    ' Direct cast like the other Date columns; an unset LastUpdateTime throws
                    ' here, so test IsLastUpdateTimeNull first.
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

Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB05x01fMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB05x01fMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single detail table, whose constructor defines the columns and
        ''' the three-column key.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB05x01fMeisaiData")
            Me.Tables.Add(New M_HtsB05x01fMeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB05x01fMeisai() As M_HtsB05x01fMeisaiDataTable
            Get
                ' The lookup uses the table name given in the table constructor, so both strings
                ' must stay "M_HtsB05x01fMeisai" for the cast to find the table.
                Return CType(Me.Tables("M_HtsB05x01fMeisai"), M_HtsB05x01fMeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB05x01fMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB05x01fMeisaiRow)

            ''' <summary>
            ''' Every row accessor below indexes by one of these column names, so renaming or
            ''' retyping a column here means changing its properties to match.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB05x01fMeisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("KabuShurui", GetType(String))
                Me.Columns.Add("KishuShihon", GetType(Decimal))
                Me.Columns.Add("TokiGensho", GetType(Decimal))
                Me.Columns.Add("TokiZoka", GetType(Decimal))
                Me.Columns.Add("SashihikiShihon", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' Passing True makes JimushoID, NaibuID and MeisaiID the primary key, non-null and
                ' unique together; for example, with JimushoID "A" and NaibuID 1, MeisaiID 1 and 2
                ' can both be added, but a second MeisaiID 1 is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The row starts detached with all cells DBNull; the cast depends on the
            ''' TypedDataTable base creating M_HtsB05x01fMeisaiRow objects.
            ''' </summary>
            Public Function NewM_HtsB05x01fMeisaiRow() As M_HtsB05x01fMeisaiRow
                Return CType(Me.NewRow(), M_HtsB05x01fMeisaiRow)
            End Function

            ''' <summary>
            ''' Uniqueness and the non-null key rule are checked when the row is added, so each of
            ''' the three key cells must be set before this call.
            ''' </summary>
            Public Sub AddM_HtsB05x01fMeisaiRow(ByVal row As M_HtsB05x01fMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB05x01fMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so callers get rows from NewM_HtsB05x01fMeisaiRow rather than building them.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Typed getters run the cell through NStr, NDec or NInt, while the N-prefixed
            ''' properties return the stored Object, DBNull included.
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
            ''' This getter casts the cell directly instead of using a helper, so it throws on
            ''' DBNull; use IsLastUpdateTimeNull before reading.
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
            ''' This is the first key column. Setting it on an attached row re-checks the key
            ''' against the other rows, and storing DBNull through NJimushoID is not allowed by the
            ''' primary key.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NJimushoID() As Object
                Get
                    Return Me("JimushoID")
                End Get
                Set(ByVal value As Object)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' Key column: a NaibuID change on an attached row that collides with an existing
            ''' (JimushoID, NaibuID, MeisaiID) raises a ConstraintException.
            ''' </summary>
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
            ''' MeisaiID keeps detail rows apart under one JimushoID and NaibuID; it must differ
            ''' between rows that share those two values.
            ''' </summary>
            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property NMeisaiID() As Object
                Get
                    Return Me("MeisaiID")
                End Get
                Set(ByVal value As Object)
                    Me("MeisaiID") = value
                End Set
            End Property

            ''' <summary>
            ''' KabuShurui has no null helpers, so an empty cell is written and detected through
            ''' NKabuShurui.
            ''' </summary>
            Public Property KabuShurui() As String
                Get
                    Return NStr(Me("KabuShurui"))
                End Get
                Set(ByVal value As String)
                    Me("KabuShurui") = value
                End Set
            End Property

            Public Property NKabuShurui() As Object
                Get
                    Return Me("KabuShurui")
                End Get
                Set(ByVal value As Object)
                    Me("KabuShurui") = value
                End Set
            End Property

            ''' <summary>
            ''' KishuShihon can only be emptied by assigning DBNull through NKishuShihon, since it
            ''' has no null setter.
            ''' </summary>
            Public Property KishuShihon() As Decimal
                Get
                    Return NDec(Me("KishuShihon"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KishuShihon") = value
                End Set
            End Property

            Public Property NKishuShihon() As Object
                Get
                    Return Me("KishuShihon")
                End Get
                Set(ByVal value As Object)
                    Me("KishuShihon") = value
                End Set
            End Property

            Public Property TokiGensho() As Decimal
                Get
                    Return NDec(Me("TokiGensho"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiGensho") = value
                End Set
            End Property

            Public Property NTokiGensho() As Object
                Get
                    Return Me("TokiGensho")
                End Get
                Set(ByVal value As Object)
                    Me("TokiGensho") = value
                End Set
            End Property

            ''' <summary>
            ''' TokiGensho, TokiZoka and SashihikiShihon have null setters but no null tests, so a
            ''' caller checks for DBNull.Value through the matching N-prefixed property.
            ''' </summary>
            Public Sub SetTokiGenshoNull()
                Me("TokiGensho") = Global.System.Convert.DBNull
            End Sub

            Public Property TokiZoka() As Decimal
                Get
                    Return NDec(Me("TokiZoka"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiZoka") = value
                End Set
            End Property

            Public Property NTokiZoka() As Object
                Get
                    Return Me("TokiZoka")
                End Get
                Set(ByVal value As Object)
                    Me("TokiZoka") = value
                End Set
            End Property

            Public Sub SetTokiZokaNull()
                Me("TokiZoka") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The value is stored as given; this class does not derive it from KishuShihon,
            ''' TokiGensho or TokiZoka.
            ''' </summary>
            Public Property SashihikiShihon() As Decimal
                Get
                    Return NDec(Me("SashihikiShihon"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiShihon") = value
                End Set
            End Property

            Public Property NSashihikiShihon() As Object
                Get
                    Return Me("SashihikiShihon")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiShihon") = value
                End Set
            End Property

            Public Sub SetSashihikiShihonNull()
                Me("SashihikiShihon") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This is a direct cast to Byte(): a new row's DBNull cell throws
            ''' InvalidCastException, so call IsRowVersionNull first.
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

        End Class

    End Class

End Namespace

Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC22x02Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC22x02MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with a single table already in place, so a new instance holds an empty
        ''' M_HtsC22x02Meisai table and the typed property below never has to create one.
        ''' </summary>
        Public Sub New()
            ' The name passed to the base becomes DataSetName, which ADO.NET uses as the root
            ' element when the set is written to or read from XML.
            MyBase.New("HtsC22x02MeisaiData")
            ' The table registers itself under the name given in its own constructor, and the
            ' property below looks it up by that same string, so the two must stay identical.
            Me.Tables.Add(New M_HtsC22x02MeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsC22x02Meisai() As M_HtsC22x02MeisaiDataTable
            Get
                ' Lookup is by name: if the names ever drifted apart, Tables would return Nothing
                ' and the CType would hand Nothing to the caller instead of failing here.
                Return CType(Me.Tables("M_HtsC22x02Meisai"), M_HtsC22x02MeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC22x02MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC22x02MeisaiRow)

            ''' <summary>
            ''' Declares twelve columns in a fixed order, so each column's ordinal is its place in
            ''' this list, from LastUpdateUserID at 0 to RowVersion at 11. Code that reads ItemArray
            ''' or indexes columns by number depends on that order.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC22x02Meisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("BunkatsuKijunNin", GetType(Decimal))
                Me.Columns.Add("MeisaiKbn", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JigyoshoName", GetType(String))
                Me.Columns.Add("BunkatsuStandard", GetType(Decimal))
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' Because the last argument is True, this constraint becomes the table's primary
                ' key. JimushoID, NaibuID and MeisaiID then refuse DBNull, and each triple may
                ' occur only once. While constraints are enforced, a second row with the same
                ' three values raises ConstraintException, and Rows.Find expects the three values
                ' in this order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' Rows must be made here rather than with New, because the row constructor is Friend
            ''' and needs the DataRowBuilder that NewRow supplies. The returned row is detached, and
            ''' its columns hold DBNull until they are set.
            ''' </summary>
            Public Function NewM_HtsC22x02MeisaiRow() As M_HtsC22x02MeisaiRow
                Return CType(Me.NewRow(), M_HtsC22x02MeisaiRow)
            End Function

            ''' <summary>
            ''' Adding attaches the row and checks it against the key. A row whose JimushoID,
            ''' NaibuID or MeisaiID is still DBNull, or whose triple already exists, raises an
            ''' exception and stays out of the table.
            ''' </summary>
            Public Sub AddM_HtsC22x02MeisaiRow(ByVal row As M_HtsC22x02MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Each property reads or writes the column of the same name through the DataRow indexer. A
        ''' setter called on an attached, Unchanged row therefore turns its RowState into Modified.
        ''' </summary>
        Public Class M_HtsC22x02MeisaiRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' String and Decimal columns are read through helper calls, while the Date and byte
            ''' array columns are cast directly. The IsXxxNull methods are the sure way to tell a
            ''' stored DBNull apart.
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
                    ' CType from DBNull to Date throws InvalidCastException, so call
                    ' IsLastUpdateTimeNull first on a row whose time may still be unset, such as a
                    ' freshly created one.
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
            ''' BunkatsuKijunNin and BunkatsuStandard have no IsNull or SetNull pair here. To test
            ''' or clear them, use the DataRow's own IsNull and assign DBNull through the indexer.
            ''' </summary>
            Public Property BunkatsuKijunNin() As Decimal
                Get
                    Return NDec(Me("BunkatsuKijunNin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("BunkatsuKijunNin") = value
                End Set
            End Property

            Public Property MeisaiKbn() As String
                Get
                    Return NStr(Me("MeisaiKbn"))
                End Get
                Set(ByVal value As String)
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
            ''' This is a key column. On an attached row, a new value that repeats another row's
            ''' JimushoID, NaibuID and MeisaiID triple throws ConstraintException at once, unless
            ''' the row is inside BeginEdit, in which case the check waits for EndEdit.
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

            Public Property JigyoshoName() As String
                Get
                    Return NStr(Me("JigyoshoName"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoshoName") = value
                End Set
            End Property

            Public Function IsJigyoshoNameNull() As Boolean
                Return Me.IsNull("JigyoshoName")
            End Function

            Public Sub SetJigyoshoNameNull()
                Me("JigyoshoName") = Global.System.Convert.DBNull
            End Sub

            Public Property BunkatsuStandard() As Decimal
                Get
                    Return NDec(Me("BunkatsuStandard"))
                End Get
                Set(ByVal value As Decimal)
                    Me("BunkatsuStandard") = value
                End Set
            End Property

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            Public Function IsShikuchosonCodeNull() As Boolean
                Return Me.IsNull("ShikuchosonCode")
            End Function

            Public Sub SetShikuchosonCodeNull()
                Me("ShikuchosonCode") = Global.System.Convert.DBNull
            End Sub

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Function IsAddressNull() As Boolean
                Return Me.IsNull("Address")
            End Function

            Public Sub SetAddressNull()
                Me("Address") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' A DBNull RowVersion, the state of every new row, makes this cast throw
                    ' InvalidCastException, so test IsRowVersionNull before reading.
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
            ''' After this call IsRowVersionNull returns True, and the getter throws until a new
            ''' array is assigned.
            ''' </summary>
            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
